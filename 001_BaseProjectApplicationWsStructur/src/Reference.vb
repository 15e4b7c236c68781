' Two data-transfer types, Ura and Collaborateur, carry text records that XmlSerializer reads and
' writes under a fixed XML namespace. Each member is a String field wrapped by a public read/write
' property that only returns or stores the field, so nothing here checks, trims or converts a
' value. XmlSerializer builds an instance with the parameterless constructor and calls each setter
' as it meets a matching element. When writing, it emits one element per property that is not
' Nothing. The two types share no state, and members with equal names in both are separate copies.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.LANVITOR.com/services/salutations.htm")>  _
Partial Public Class Ura
    
    ''' <summary>
    ''' Error text travels as an ordinary string, with no flag or exception type, so a caller tells
    ''' failure from success only by inspecting this value. It stays Nothing until pErreur is set,
    ''' either by code or by the deserializer when the element is present.
    ''' </summary>
    Private pErreurField As String
    
    ''' <summary>
    ''' The responsible person's family and given names are kept in two independent fields, and
    ''' nothing here joins them. A display that needs the full name must concatenate them and handle
    ''' either one being Nothing.
    ''' </summary>
    Private pNomResponsableUraField As String
    
    Private pPrenomResponsableUraField As String
    
    ''' <summary>
    ''' Code and label are stored as separate fields with no link between them. Setting
    ''' pUraRattachementFonctionnel does not refresh pLibelleUraRattachementFonctionnel, so code
    ''' that changes one must also set the other to keep the pair consistent.
    ''' </summary>
    Private pUraRattachementFonctionnelField As String
    
    Private pLibelleUraRattachementFonctionnelField As String
    
    ''' <summary>
    ''' Same code-plus-label arrangement as the functional pair above, and equally unsynchronised.
    ''' The hierarchical and functional attachments are fully independent, so they may name
    ''' different units or the same one.
    ''' </summary>
    Private pUraRattachementHierarchiqueField As String
    
    Private pLibelleUraRattachementHierarchiqueField As String
    
    ''' <summary>
    ''' Phone numbers are kept as strings so leading zeros and separators survive the round trip.
    ''' For example, "0123" stays "0123", whereas converting it to a number would yield 123 and lose
    ''' the zero.
    ''' </summary>
    Private pTelephoneUraField As String
    
    Private pTelecopieUraField As String
    
    ''' <summary>
    ''' The address is split into four free-text parts (building, road, place, commune) and no
    ''' composed address is built. Any code that prints an address must assemble these parts itself
    ''' and skip those that are Nothing.
    ''' </summary>
    Private pAdresseNumeroBatimentField As String
    
    Private pAdresseNumeroVoieField As String
    
    Private pAdresseLieuField As String
    
    Private pAdresseCommuneField As String
    
    Private pTypeUraField As String
    
    ''' <summary>
    ''' Levels are held as text even if they hold digits. With Option Strict Off, assigning this to
    ''' an Integer converts implicitly: "2" becomes 2, but an empty string throws
    ''' InvalidCastException, so callers should validate before converting.
    ''' </summary>
    Private pNiveauRattachementHierarchiqueField As String
    
    Private pNiveauRattachementFonctionnelField As String
    
    ''' <summary>
    ''' Identifier of the unit described by this record. Collaborateur has a pUra member of the same
    ''' name, but the two share no storage, so changing one instance never affects the other.
    ''' </summary>
    Private pUraField As String
    
    ''' <summary>
    ''' Long and short labels are independent strings, and the short one is not derived by
    ''' truncating the long one. Each must be set on its own.
    ''' </summary>
    Private pLibelleLongUraField As String
    
    Private pLibelleCourtUraField As String
    
    ''' <summary>
    ''' A single schedule string per day runs from pHoraireLundi through pHoraireSamedi, six fields
    ''' with no seventh. Any text is accepted, and no format is imposed.
    ''' </summary>
    Private pHoraireLundiField As String
    
    Private pHoraireMardiField As String
    
    Private pHoraireMercrediField As String
    
    Private pHoraireJeudiField As String
    
    Private pHoraireVendrediField As String
    
    Private pHoraireSamediField As String
    
    ''' <summary>
    ''' Each of the six days also has four numbered slots, which adds 6 × 4 = 24 fields, for 30
    ''' schedule strings in all. Nothing ties the numbered slots to the day's single string, so they
    ''' can disagree, and any left Nothing are simply omitted from the XML.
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
    ''' XmlSerializer maps each public read/write property to an element named after the property,
    ''' since no element attribute overrides it here. Renaming any property in this class therefore
    ''' changes the expected element name, and data sent under the old name would be silently left
    ''' unset.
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
    
    ''' <summary>
    ''' Because the setter stores the value as-is, whitespace or formatting differences arriving
    ''' from the XML are kept verbatim. Comparisons between numbers must normalise them first.
    ''' </summary>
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
    ''' Reads and writes the day's single schedule text without parsing it. Only the numbered
    ''' properties such as pHoraireLundi1 reach the per-slot fields.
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
    ''' The first of four numbered slots for this day. Slots are positional only, so code that fills
    ''' them must keep the same slot order on both the writing and the reading side.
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
    ''' Last of the 24 numbered slot properties. Adding a further slot means adding a field and a
    ''' property in the same pattern, which XmlSerializer then picks up as a new element with no
    ''' other registration.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.LANVITOR.com/services/salutations.htm")>  _
Partial Public Class Collaborateur
    
    ''' <summary>
    ''' Same role as the error text in Ura, but stored separately. A Collaborateur and an Ura
    ''' received together each carry their own error value.
    ''' </summary>
    Private pErreurField As String
    
    ''' <summary>
    ''' Courtesy title stored as free text, with no fixed list of allowed values enforced by this
    ''' class.
    ''' </summary>
    Private pCiviliteField As String
    
    Private pNomField As String
    
    Private pPrenomField As String
    
    Private pMnemoField As String
    
    ''' <summary>
    ''' Two different personnel identifiers held side by side, both as text so leading zeros are
    ''' preserved. Neither is checked for presence, so either, both or neither may be Nothing.
    ''' </summary>
    Private pMatriculePerseField As String
    
    Private pMatriculePopixField As String
    
    Private pTelephoneCollaborateurField As String
    
    ''' <summary>
    ''' Two code-and-label pairs, pCopo with pLibelleCopo and pCtCopo with pLibelleCtCopo. As in
    ''' Ura, each label is independent of its code, and changing a code does not update its label.
    ''' </summary>
    Private pCopoField As String
    
    Private pLibelleCopoField As String
    
    Private pCtCopoField As String
    
    Private pLibelleCtCopoField As String
    
    ''' <summary>
    ''' The mail address is stored unvalidated, so any string, including an empty one, is accepted
    ''' and passed through.
    ''' </summary>
    Private pAdresseMailField As String
    
    ''' <summary>
    ''' These three unit fields duplicate members of the same names in Ura rather than referencing
    ''' an Ura object. The collaborator's copy therefore does not follow later changes made to a
    ''' separate Ura instance.
    ''' </summary>
    Private pUraField As String
    
    Private pLibelleLongUraField As String
    
    Private pLibelleCourtUraField As String
    
    ''' <summary>
    ''' A count carried as text. With Option Strict Off, assigning it to an Integer converts
    ''' implicitly, so "3" yields 3, but an empty string or non-numeric text throws
    ''' InvalidCastException at the point of use.
    ''' </summary>
    Private pNbAffectationsField As String
    
    ''' <summary>
    ''' Mapped to an element named pErreur in this type's namespace, independently of the
    ''' identically named property in Ura.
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
    
    ''' <summary>
    ''' Family name and given name (pPrenom) are separate, and no combined form exists, so sorting
    ''' or display logic must handle each part, including the case where either is Nothing.
    ''' </summary>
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
    ''' Returns the stored text unchanged, so callers that need arithmetic must convert it
    ''' themselves and decide how to treat Nothing or empty values.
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
