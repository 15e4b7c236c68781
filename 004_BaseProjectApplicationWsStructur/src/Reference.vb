' Two plain data classes, Ura and Collaborateur, whose instances carry string values in and out of
' SOAP web-service calls by way of XmlSerializer. Neither class has behaviour: each public
' property only reads or writes its private backing field, with no validation, trimming or
' conversion. The XML shape of each object comes from its public read/write properties in
' declaration order, together with the namespace set in the class attributes. Callers fill or read
' the properties directly, and any numeric or date meaning in the strings must be parsed outside
' these classes. Option Strict Off lets callers assign non-string values here through implicit
' conversion.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' XmlTypeAttribute puts the Ura type in a fixed XML namespace, and Collaborateur uses the same
''' one. Changing or removing it means serialized elements no longer match what the other side of
''' the call expects. SerializableAttribute also allows runtime serialization of the private fields.
''' DebuggerStepThrough makes the debugger skip these trivial accessors. DesignerCategory("code")
''' keeps the designer from opening the class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.LANVITOR.com/services/salutations.htm")>  _
Public Class Ura
    
    ''' <summary>
    ''' Holds the only value in Ura that is not tied to a named organisational attribute. Nothing in
    ''' this class sets it or checks it against the other fields, so any error meaning depends on
    ''' the producer of the data.
    ''' </summary>
    Private pErreurField As String
    
    Private pNomResponsableUraField As String
    
    Private pPrenomResponsableUraField As String
    
    Private pUraRattachementFonctionnelField As String
    
    Private pLibelleUraRattachementFonctionnelField As String
    
    ''' <summary>
    ''' Each relationship is stored as a code string plus a separate label string, here and in the
    ''' Fonctionnel pair above. The class does not keep a code and its label consistent, so a caller
    ''' that changes one must also update the other.
    ''' </summary>
    Private pUraRattachementHierarchiqueField As String
    
    Private pLibelleUraRattachementHierarchiqueField As String
    
    Private pTelephoneUraField As String
    
    Private pTelecopieUraField As String
    
    Private pAdresseNumeroBatimentField As String
    
    Private pAdresseNumeroVoieField As String
    
    Private pAdresseLieuField As String
    
    Private pAdresseCommuneField As String
    
    ''' <summary>
    ''' Type and level values are kept as strings rather than enums or integers. Any value arriving
    ''' in XML is accepted as it is, and comparisons against expected codes are left to the caller.
    ''' </summary>
    Private pTypeUraField As String
    
    Private pNiveauRattachementHierarchiqueField As String
    
    Private pNiveauRattachementFonctionnelField As String
    
    ''' <summary>
    ''' Ura and Collaborateur each keep pUra, pLibelleLongUra and pLibelleCourtUra fields of the
    ''' same type. Values can be copied between the two objects directly, but the classes share no
    ''' base type or interface.
    ''' </summary>
    Private pUraField As String
    
    Private pLibelleLongUraField As String
    
    Private pLibelleCourtUraField As String
    
    ''' <summary>
    ''' Schedule data comes in two shapes: one string per day for Lundi through Samedi, then four
    ''' numbered strings per day. Both sets are independent fields, and nothing in the class derives
    ''' one shape from the other or keeps them in sync.
    ''' </summary>
    Private pHoraireLundiField As String
    
    Private pHoraireMardiField As String
    
    Private pHoraireMercrediField As String
    
    Private pHoraireJeudiField As String
    
    Private pHoraireVendrediField As String
    
    Private pHoraireSamediField As String
    
    ''' <summary>
    ''' Numbered slots 1 to 4 give a fixed width of four schedule strings per day, 24 fields in all
    ''' for the six days. A fifth slot would need a new field and a new property, and that also
    ''' changes the XML contract.
    ''' </summary>
    Private pHoraireLundi1Field As String
    
    Private pHoraireLundi2Field As String
    
    Private pHoraireLundi3Field As String
    
    Private pHoraireLundi4Field As String
    
    Private pHoraireMardi1Field As String
    
    Private pHoraireMardi2Field As String
    
    Private pHoraireMardi3Field As String
    
    Private pHoraireMardi4Field As String
    
    Private pHoraireMercredi1Field As String
    
    Private pHoraireMercredi2Field As String
    
    Private pHoraireMercredi3Field As String
    
    Private pHoraireMercredi4Field As String
    
    Private pHoraireJeudi1Field As String
    
    Private pHoraireJeudi2Field As String
    
    Private pHoraireJeudi3Field As String
    
    Private pHoraireJeudi4Field As String
    
    Private pHoraireVendredi1Field As String
    
    Private pHoraireVendredi2Field As String
    
    Private pHoraireVendredi3Field As String
    
    Private pHoraireVendredi4Field As String
    
    Private pHoraireSamedi1Field As String
    
    Private pHoraireSamedi2Field As String
    
    Private pHoraireSamedi3Field As String
    
    Private pHoraireSamedi4Field As String
    
    ''' <summary>
    ''' Every property in both classes follows this pattern: Get returns the backing field and Set
    ''' stores the incoming value. A Nothing value is stored as it is. When serialized,
    ''' XmlSerializer omits the element for a Nothing string, and on reading, a missing element
    ''' leaves the field Nothing.
    ''' </summary>
    Public Property pErreur() As String
        Get
            Return Me.pErreurField
        End Get
        Set
            Me.pErreurField = value
        End Set
    End Property
    
    Public Property pNomResponsableUra() As String
        Get
            Return Me.pNomResponsableUraField
        End Get
        Set
            Me.pNomResponsableUraField = value
        End Set
    End Property
    
    Public Property pPrenomResponsableUra() As String
        Get
            Return Me.pPrenomResponsableUraField
        End Get
        Set
            Me.pPrenomResponsableUraField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The property name becomes the XML element name. Renaming any public property here changes
    ''' the element the serializer writes and expects, so data from the service is silently dropped
    ''' into no field rather than raising an error.
    ''' </summary>
    Public Property pUraRattachementFonctionnel() As String
        Get
            Return Me.pUraRattachementFonctionnelField
        End Get
        Set
            Me.pUraRattachementFonctionnelField = value
        End Set
    End Property
    
    Public Property pLibelleUraRattachementFonctionnel() As String
        Get
            Return Me.pLibelleUraRattachementFonctionnelField
        End Get
        Set
            Me.pLibelleUraRattachementFonctionnelField = value
        End Set
    End Property
    
    Public Property pUraRattachementHierarchique() As String
        Get
            Return Me.pUraRattachementHierarchiqueField
        End Get
        Set
            Me.pUraRattachementHierarchiqueField = value
        End Set
    End Property
    
    Public Property pLibelleUraRattachementHierarchique() As String
        Get
            Return Me.pLibelleUraRattachementHierarchiqueField
        End Get
        Set
            Me.pLibelleUraRattachementHierarchiqueField = value
        End Set
    End Property
    
    Public Property pTelephoneUra() As String
        Get
            Return Me.pTelephoneUraField
        End Get
        Set
            Me.pTelephoneUraField = value
        End Set
    End Property
    
    Public Property pTelecopieUra() As String
        Get
            Return Me.pTelecopieUraField
        End Get
        Set
            Me.pTelecopieUraField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The address is split across four separate strings: building number, street number, place and
    ''' commune. The class never composes them, so any formatted address must be built by
    ''' concatenating these properties in the caller.
    ''' </summary>
    Public Property pAdresseNumeroBatiment() As String
        Get
            Return Me.pAdresseNumeroBatimentField
        End Get
        Set
            Me.pAdresseNumeroBatimentField = value
        End Set
    End Property
    
    Public Property pAdresseNumeroVoie() As String
        Get
            Return Me.pAdresseNumeroVoieField
        End Get
        Set
            Me.pAdresseNumeroVoieField = value
        End Set
    End Property
    
    Public Property pAdresseLieu() As String
        Get
            Return Me.pAdresseLieuField
        End Get
        Set
            Me.pAdresseLieuField = value
        End Set
    End Property
    
    Public Property pAdresseCommune() As String
        Get
            Return Me.pAdresseCommuneField
        End Get
        Set
            Me.pAdresseCommuneField = value
        End Set
    End Property
    
    Public Property pTypeUra() As String
        Get
            Return Me.pTypeUraField
        End Get
        Set
            Me.pTypeUraField = value
        End Set
    End Property
    
    Public Property pNiveauRattachementHierarchique() As String
        Get
            Return Me.pNiveauRattachementHierarchiqueField
        End Get
        Set
            Me.pNiveauRattachementHierarchiqueField = value
        End Set
    End Property
    
    Public Property pNiveauRattachementFonctionnel() As String
        Get
            Return Me.pNiveauRattachementFonctionnelField
        End Get
        Set
            Me.pNiveauRattachementFonctionnelField = value
        End Set
    End Property
    
    ''' <summary>
    ''' pUra sits after the contact, address and level properties. Because XmlSerializer writes
    ''' elements in declaration order, moving this or any other property changes element order in
    ''' the output, which order-sensitive schemas may reject.
    ''' </summary>
    Public Property pUra() As String
        Get
            Return Me.pUraField
        End Get
        Set
            Me.pUraField = value
        End Set
    End Property
    
    Public Property pLibelleLongUra() As String
        Get
            Return Me.pLibelleLongUraField
        End Get
        Set
            Me.pLibelleLongUraField = value
        End Set
    End Property
    
    Public Property pLibelleCourtUra() As String
        Get
            Return Me.pLibelleCourtUraField
        End Get
        Set
            Me.pLibelleCourtUraField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The day-level schedule properties for Lundi through Samedi are declared before all of the
    ''' numbered slots. This gives six day elements, then 24 slot elements in XML order, grouped by
    ''' day and then by slot number.
    ''' </summary>
    Public Property pHoraireLundi() As String
        Get
            Return Me.pHoraireLundiField
        End Get
        Set
            Me.pHoraireLundiField = value
        End Set
    End Property
    
    Public Property pHoraireMardi() As String
        Get
            Return Me.pHoraireMardiField
        End Get
        Set
            Me.pHoraireMardiField = value
        End Set
    End Property
    
    Public Property pHoraireMercredi() As String
        Get
            Return Me.pHoraireMercrediField
        End Get
        Set
            Me.pHoraireMercrediField = value
        End Set
    End Property
    
    Public Property pHoraireJeudi() As String
        Get
            Return Me.pHoraireJeudiField
        End Get
        Set
            Me.pHoraireJeudiField = value
        End Set
    End Property
    
    Public Property pHoraireVendredi() As String
        Get
            Return Me.pHoraireVendrediField
        End Get
        Set
            Me.pHoraireVendrediField = value
        End Set
    End Property
    
    Public Property pHoraireSamedi() As String
        Get
            Return Me.pHoraireSamediField
        End Get
        Set
            Me.pHoraireSamediField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Slot properties are addressed only by name. Code that loops over days and slots must map
    ''' each (day, index) pair to one of these 24 properties by hand, for example Mardi with index 3
    ''' maps to pHoraireMardi3.
    ''' </summary>
    Public Property pHoraireLundi1() As String
        Get
            Return Me.pHoraireLundi1Field
        End Get
        Set
            Me.pHoraireLundi1Field = value
        End Set
    End Property
    
    Public Property pHoraireLundi2() As String
        Get
            Return Me.pHoraireLundi2Field
        End Get
        Set
            Me.pHoraireLundi2Field = value
        End Set
    End Property
    
    Public Property pHoraireLundi3() As String
        Get
            Return Me.pHoraireLundi3Field
        End Get
        Set
            Me.pHoraireLundi3Field = value
        End Set
    End Property
    
    Public Property pHoraireLundi4() As String
        Get
            Return Me.pHoraireLundi4Field
        End Get
        Set
            Me.pHoraireLundi4Field = value
        End Set
    End Property
    
    Public Property pHoraireMardi1() As String
        Get
            Return Me.pHoraireMardi1Field
        End Get
        Set
            Me.pHoraireMardi1Field = value
        End Set
    End Property
    
    Public Property pHoraireMardi2() As String
        Get
            Return Me.pHoraireMardi2Field
        End Get
        Set
            Me.pHoraireMardi2Field = value
        End Set
    End Property
    
    Public Property pHoraireMardi3() As String
        Get
            Return Me.pHoraireMardi3Field
        End Get
        Set
            Me.pHoraireMardi3Field = value
        End Set
    End Property
    
    Public Property pHoraireMardi4() As String
        Get
            Return Me.pHoraireMardi4Field
        End Get
        Set
            Me.pHoraireMardi4Field = value
        End Set
    End Property
    
    Public Property pHoraireMercredi1() As String
        Get
            Return Me.pHoraireMercredi1Field
        End Get
        Set
            Me.pHoraireMercredi1Field = value
        End Set
    End Property
    
    Public Property pHoraireMercredi2() As String
        Get
            Return Me.pHoraireMercredi2Field
        End Get
        Set
            Me.pHoraireMercredi2Field = value
        End Set
    End Property
    
    Public Property pHoraireMercredi3() As String
        Get
            Return Me.pHoraireMercredi3Field
        End Get
        Set
            Me.pHoraireMercredi3Field = value
        End Set
    End Property
    
    Public Property pHoraireMercredi4() As String
        Get
            Return Me.pHoraireMercredi4Field
        End Get
        Set
            Me.pHoraireMercredi4Field = value
        End Set
    End Property
    
    Public Property pHoraireJeudi1() As String
        Get
            Return Me.pHoraireJeudi1Field
        End Get
        Set
            Me.pHoraireJeudi1Field = value
        End Set
    End Property
    
    Public Property pHoraireJeudi2() As String
        Get
            Return Me.pHoraireJeudi2Field
        End Get
        Set
            Me.pHoraireJeudi2Field = value
        End Set
    End Property
    
    Public Property pHoraireJeudi3() As String
        Get
            Return Me.pHoraireJeudi3Field
        End Get
        Set
            Me.pHoraireJeudi3Field = value
        End Set
    End Property
    
    Public Property pHoraireJeudi4() As String
        Get
            Return Me.pHoraireJeudi4Field
        End Get
        Set
            Me.pHoraireJeudi4Field = value
        End Set
    End Property
    
    Public Property pHoraireVendredi1() As String
        Get
            Return Me.pHoraireVendredi1Field
        End Get
        Set
            Me.pHoraireVendredi1Field = value
        End Set
    End Property
    
    Public Property pHoraireVendredi2() As String
        Get
            Return Me.pHoraireVendredi2Field
        End Get
        Set
            Me.pHoraireVendredi2Field = value
        End Set
    End Property
    
    Public Property pHoraireVendredi3() As String
        Get
            Return Me.pHoraireVendredi3Field
        End Get
        Set
            Me.pHoraireVendredi3Field = value
        End Set
    End Property
    
    Public Property pHoraireVendredi4() As String
        Get
            Return Me.pHoraireVendredi4Field
        End Get
        Set
            Me.pHoraireVendredi4Field = value
        End Set
    End Property
    
    Public Property pHoraireSamedi1() As String
        Get
            Return Me.pHoraireSamedi1Field
        End Get
        Set
            Me.pHoraireSamedi1Field = value
        End Set
    End Property
    
    Public Property pHoraireSamedi2() As String
        Get
            Return Me.pHoraireSamedi2Field
        End Get
        Set
            Me.pHoraireSamedi2Field = value
        End Set
    End Property
    
    Public Property pHoraireSamedi3() As String
        Get
            Return Me.pHoraireSamedi3Field
        End Get
        Set
            Me.pHoraireSamedi3Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The last property of Ura closes the Samedi slot group. New properties appended after it
    ''' would be serialized after this element.
    ''' </summary>
    Public Property pHoraireSamedi4() As String
        Get
            Return Me.pHoraireSamedi4Field
        End Get
        Set
            Me.pHoraireSamedi4Field = value
        End Set
    End Property
End Class

''' <summary>
''' Collaborateur uses the same attribute set and XML namespace as Ura. Both types are therefore
''' serialized as siblings in one schema namespace, and the two declarations must change together if
''' that namespace ever changes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.LANVITOR.com/services/salutations.htm")>  _
Public Class Collaborateur
    
    ''' <summary>
    ''' Collaborateur starts with its own pErreur string, declared first as in Ura, so it is the
    ''' first element in the serialized output when it has a value.
    ''' </summary>
    Private pErreurField As String
    
    Private pCiviliteField As String
    
    Private pNomField As String
    
    Private pPrenomField As String
    
    Private pMnemoField As String
    
    ''' <summary>
    ''' The two matricule values are separate strings with no link between them. A caller can set
    ''' either one, both or neither, and the class enforces no format or uniqueness.
    ''' </summary>
    Private pMatriculePerseField As String
    
    Private pMatriculePopixField As String
    
    Private pTelephoneCollaborateurField As String
    
    ''' <summary>
    ''' Each Copo-related value has a code and label pair: pCopo with pLibelleCopo, and pCtCopo with
    ''' pLibelleCtCopo. As with Ura, the labels are stored, not looked up, so a code and its label
    ''' can disagree if only one is updated.
    ''' </summary>
    Private pCopoField As String
    
    Private pLibelleCopoField As String
    
    Private pCtCopoField As String
    
    Private pLibelleCtCopoField As String
    
    Private pAdresseMailField As String
    
    ''' <summary>
    ''' These three Ura-related fields mirror the fields of the same names in Ura. They let a
    ''' Collaborateur carry its Ura code and labels without holding a Ura object reference.
    ''' </summary>
    Private pUraField As String
    
    Private pLibelleLongUraField As String
    
    Private pLibelleCourtUraField As String
    
    ''' <summary>
    ''' The assignment count is a string, not an integer, so serialization accepts any text,
    ''' including empty. A caller wanting a number must parse it; for example, Integer.TryParse("3",
    ''' n) gives 3, while an empty value fails the parse and must be handled separately.
    ''' </summary>
    Private pNbAffectationsField As String
    
    ''' <summary>
    ''' Same pass-through accessor as in Ura. Nothing in the class reads this value, so setting it
    ''' has no effect on the other properties.
    ''' </summary>
    Public Property pErreur() As String
        Get
            Return Me.pErreurField
        End Get
        Set
            Me.pErreurField = value
        End Set
    End Property
    
    Public Property pCivilite() As String
        Get
            Return Me.pCiviliteField
        End Get
        Set
            Me.pCiviliteField = value
        End Set
    End Property
    
    Public Property pNom() As String
        Get
            Return Me.pNomField
        End Get
        Set
            Me.pNomField = value
        End Set
    End Property
    
    Public Property pPrenom() As String
        Get
            Return Me.pPrenomField
        End Get
        Set
            Me.pPrenomField = value
        End Set
    End Property
    
    Public Property pMnemo() As String
        Get
            Return Me.pMnemoField
        End Get
        Set
            Me.pMnemoField = value
        End Set
    End Property
    
    Public Property pMatriculePerse() As String
        Get
            Return Me.pMatriculePerseField
        End Get
        Set
            Me.pMatriculePerseField = value
        End Set
    End Property
    
    Public Property pMatriculePopix() As String
        Get
            Return Me.pMatriculePopixField
        End Get
        Set
            Me.pMatriculePopixField = value
        End Set
    End Property
    
    Public Property pTelephoneCollaborateur() As String
        Get
            Return Me.pTelephoneCollaborateurField
        End Get
        Set
            Me.pTelephoneCollaborateurField = value
        End Set
    End Property
    
    Public Property pCopo() As String
        Get
            Return Me.pCopoField
        End Get
        Set
            Me.pCopoField = value
        End Set
    End Property
    
    Public Property pLibelleCopo() As String
        Get
            Return Me.pLibelleCopoField
        End Get
        Set
            Me.pLibelleCopoField = value
        End Set
    End Property
    
    Public Property pCtCopo() As String
        Get
            Return Me.pCtCopoField
        End Get
        Set
            Me.pCtCopoField = value
        End Set
    End Property
    
    Public Property pLibelleCtCopo() As String
        Get
            Return Me.pLibelleCtCopoField
        End Get
        Set
            Me.pLibelleCtCopoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The mail address is stored unvalidated. A malformed value is serialized and deserialized
    ''' unchanged.
    ''' </summary>
    Public Property pAdresseMail() As String
        Get
            Return Me.pAdresseMailField
        End Get
        Set
            Me.pAdresseMailField = value
        End Set
    End Property
    
    Public Property pUra() As String
        Get
            Return Me.pUraField
        End Get
        Set
            Me.pUraField = value
        End Set
    End Property
    
    Public Property pLibelleLongUra() As String
        Get
            Return Me.pLibelleLongUraField
        End Get
        Set
            Me.pLibelleLongUraField = value
        End Set
    End Property
    
    Public Property pLibelleCourtUra() As String
        Get
            Return Me.pLibelleCourtUraField
        End Get
        Set
            Me.pLibelleCourtUraField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last property of Collaborateur, and so the last element written for it. Like every other
    ''' accessor here, it stores whatever string arrives, including Nothing, which then produces no
    ''' element on serialization.
    ''' </summary>
    Public Property pNbAffectations() As String
        Get
            Return Me.pNbAffectationsField
        End Get
        Set
            Me.pNbAffectationsField = value
        End Set
    End Property
End Class
