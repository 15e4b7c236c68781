' Two plain data classes, Ura and Collaborateur, carry values to and from XML through the
' XmlSerializer in System.Xml.Serialization. Each private field is read and written only through
' one public read/write property, and the serializer works through those public properties. All
' values are typed String, so numbers, phone numbers and schedules travel as text and any parsing
' is left to callers. The classes share no state and call no code of their own, so properties may
' be set or read in any order. Option Strict Off permits late binding and implicit narrowing
' conversions in this file, while Option Explicit On still requires every variable to be declared.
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.bank-directory.example/services/salutations.htm")>  _
Partial Public Class Ura
    
    ''' <summary>
    ''' Holds whatever error text arrives with the record; nothing in this class reads it or changes
    ''' behaviour when it is set, so callers must check it themselves before trusting the other
    ''' properties.
    ''' </summary>
    Private pErreurField As String
    
    ''' <summary>
    ''' The responsible person's surname and first name are kept in two separate fields with no
    ''' combined form, so any display that joins them must handle either one being null or empty.
    ''' </summary>
    Private pNomResponsableUraField As String
    
    Private pPrenomResponsableUraField As String
    
    ''' <summary>
    ''' The functional and hierarchical attachments each come as a pair of code and label, and the
    ''' class does not check that a label matches its code.
    ''' </summary>
    Private pUraRattachementFonctionnelField As String
    
    Private pLibelleUraRattachementFonctionnelField As String
    
    Private pUraRattachementHierarchiqueField As String
    
    Private pLibelleUraRattachementHierarchiqueField As String
    
    ''' <summary>
    ''' Phone and fax numbers are kept as String, so leading zeros, spaces and international
    ''' prefixes are kept exactly as received.
    ''' </summary>
    Private pTelephoneUraField As String
    
    Private pTelecopieUraField As String
    
    ''' <summary>
    ''' The address is split into building number, street number, place and town, with no combined
    ''' form, so a formatted address has to be built by the caller.
    ''' </summary>
    Private pAdresseNumeroBatimentField As String
    
    Private pAdresseNumeroVoieField As String
    
    Private pAdresseLieuField As String
    
    Private pAdresseCommuneField As String
    
    Private pTypeUraField As String
    
    ''' <summary>
    ''' These levels are typed String, not Integer, so comparing or sorting them as numbers needs an
    ''' explicit conversion that can fail on empty or non-numeric text.
    ''' </summary>
    Private pNiveauRattachementHierarchiqueField As String
    
    Private pNiveauRattachementFonctionnelField As String
    
    ''' <summary>
    ''' Collaborateur also has a field with this name, along with both label fields below, but each
    ''' class stores its own copy and nothing here links a Collaborateur to an Ura object.
    ''' </summary>
    Private pUraField As String
    
    Private pLibelleLongUraField As String
    
    Private pLibelleCourtUraField As String
    
    ''' <summary>
    ''' The six day-named schedule values are stored separately from the four numbered values per
    ''' day below, and setting one never updates the others.
    ''' </summary>
    Private pHoraireLundiField As String
    
    Private pHoraireMardiField As String
    
    Private pHoraireMercrediField As String
    
    Private pHoraireJeudiField As String
    
    Private pHoraireVendrediField As String
    
    Private pHoraireSamediField As String
    
    ''' <summary>
    ''' Each day has four numbered slots from 1 to 4, twenty-four fields in all, and no member keeps
    ''' them consistent with the single per-day value above or with each other.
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
    
    '''<remarks/>
    Public Property pErreur() As String
        Get
            ' Every property in this class follows the same pattern, with a getter that returns
            ' the backing field unchanged and a setter that stores the value given.
            Return Me.pErreurField
        End Get
        Set
            ' The setter stores the value as given, with no trimming or validation, so null, empty
            ' and duplicate values are all accepted.
            Me.pErreurField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pNomResponsableUra() As String
        Get
            Return Me.pNomResponsableUraField
        End Get
        Set
            Me.pNomResponsableUraField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pPrenomResponsableUra() As String
        Get
            Return Me.pPrenomResponsableUraField
        End Get
        Set
            Me.pPrenomResponsableUraField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pUraRattachementFonctionnel() As String
        Get
            ' The getter returns the stored code only, and the matching label has to be read
            ' separately from pLibelleUraRattachementFonctionnel.
            Return Me.pUraRattachementFonctionnelField
        End Get
        Set
            Me.pUraRattachementFonctionnelField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pLibelleUraRattachementFonctionnel() As String
        Get
            Return Me.pLibelleUraRattachementFonctionnelField
        End Get
        Set
            Me.pLibelleUraRattachementFonctionnelField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pUraRattachementHierarchique() As String
        Get
            Return Me.pUraRattachementHierarchiqueField
        End Get
        Set
            Me.pUraRattachementHierarchiqueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pLibelleUraRattachementHierarchique() As String
        Get
            Return Me.pLibelleUraRattachementHierarchiqueField
        End Get
        Set
            Me.pLibelleUraRattachementHierarchiqueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pTelephoneUra() As String
        Get
            ' The getter returns the number exactly as it was stored, with no formatting or
            ' normalisation applied.
            Return Me.pTelephoneUraField
        End Get
        Set
            Me.pTelephoneUraField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pTelecopieUra() As String
        Get
            Return Me.pTelecopieUraField
        End Get
        Set
            Me.pTelecopieUraField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pAdresseNumeroBatiment() As String
        Get
            Return Me.pAdresseNumeroBatimentField
        End Get
        Set
            Me.pAdresseNumeroBatimentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pAdresseNumeroVoie() As String
        Get
            Return Me.pAdresseNumeroVoieField
        End Get
        Set
            Me.pAdresseNumeroVoieField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pAdresseLieu() As String
        Get
            Return Me.pAdresseLieuField
        End Get
        Set
            Me.pAdresseLieuField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pAdresseCommune() As String
        Get
            Return Me.pAdresseCommuneField
        End Get
        Set
            Me.pAdresseCommuneField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pTypeUra() As String
        Get
            Return Me.pTypeUraField
        End Get
        Set
            ' The type value is free text here, and no list of allowed values is enforced when it
            ' is set.
            Me.pTypeUraField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pNiveauRattachementHierarchique() As String
        Get
            Return Me.pNiveauRattachementHierarchiqueField
        End Get
        Set
            Me.pNiveauRattachementHierarchiqueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pNiveauRattachementFonctionnel() As String
        Get
            Return Me.pNiveauRattachementFonctionnelField
        End Get
        Set
            Me.pNiveauRattachementFonctionnelField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pUra() As String
        Get
            ' The getter returns the code exactly as received, with no trimming, so comparing it
            ' against Collaborateur.pUra depends on both holding identical text.
            Return Me.pUraField
        End Get
        Set
            Me.pUraField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pLibelleLongUra() As String
        Get
            Return Me.pLibelleLongUraField
        End Get
        Set
            Me.pLibelleLongUraField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pLibelleCourtUra() As String
        Get
            Return Me.pLibelleCourtUraField
        End Get
        Set
            Me.pLibelleCourtUraField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireLundi() As String
        Get
            ' When this property holds null, the XmlSerializer leaves its element out of the
            ' output entirely instead of writing an empty element.
            Return Me.pHoraireLundiField
        End Get
        Set
            Me.pHoraireLundiField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireMardi() As String
        Get
            Return Me.pHoraireMardiField
        End Get
        Set
            Me.pHoraireMardiField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireMercredi() As String
        Get
            Return Me.pHoraireMercrediField
        End Get
        Set
            Me.pHoraireMercrediField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireJeudi() As String
        Get
            Return Me.pHoraireJeudiField
        End Get
        Set
            Me.pHoraireJeudiField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireVendredi() As String
        Get
            Return Me.pHoraireVendrediField
        End Get
        Set
            Me.pHoraireVendrediField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireSamedi() As String
        Get
            Return Me.pHoraireSamediField
        End Get
        Set
            Me.pHoraireSamediField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireLundi1() As String
        Get
            ' The getter returns only the first numbered slot for this day, and reading all four
            ' slots takes four separate property calls.
            Return Me.pHoraireLundi1Field
        End Get
        Set
            Me.pHoraireLundi1Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireLundi2() As String
        Get
            Return Me.pHoraireLundi2Field
        End Get
        Set
            Me.pHoraireLundi2Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireLundi3() As String
        Get
            Return Me.pHoraireLundi3Field
        End Get
        Set
            Me.pHoraireLundi3Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireLundi4() As String
        Get
            Return Me.pHoraireLundi4Field
        End Get
        Set
            Me.pHoraireLundi4Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireMardi1() As String
        Get
            Return Me.pHoraireMardi1Field
        End Get
        Set
            Me.pHoraireMardi1Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireMardi2() As String
        Get
            Return Me.pHoraireMardi2Field
        End Get
        Set
            Me.pHoraireMardi2Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireMardi3() As String
        Get
            Return Me.pHoraireMardi3Field
        End Get
        Set
            Me.pHoraireMardi3Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireMardi4() As String
        Get
            Return Me.pHoraireMardi4Field
        End Get
        Set
            Me.pHoraireMardi4Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireMercredi1() As String
        Get
            Return Me.pHoraireMercredi1Field
        End Get
        Set
            Me.pHoraireMercredi1Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireMercredi2() As String
        Get
            Return Me.pHoraireMercredi2Field
        End Get
        Set
            Me.pHoraireMercredi2Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireMercredi3() As String
        Get
            Return Me.pHoraireMercredi3Field
        End Get
        Set
            Me.pHoraireMercredi3Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireMercredi4() As String
        Get
            Return Me.pHoraireMercredi4Field
        End Get
        Set
            Me.pHoraireMercredi4Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireJeudi1() As String
        Get
            Return Me.pHoraireJeudi1Field
        End Get
        Set
            Me.pHoraireJeudi1Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireJeudi2() As String
        Get
            Return Me.pHoraireJeudi2Field
        End Get
        Set
            Me.pHoraireJeudi2Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireJeudi3() As String
        Get
            Return Me.pHoraireJeudi3Field
        End Get
        Set
            Me.pHoraireJeudi3Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireJeudi4() As String
        Get
            Return Me.pHoraireJeudi4Field
        End Get
        Set
            Me.pHoraireJeudi4Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireVendredi1() As String
        Get
            Return Me.pHoraireVendredi1Field
        End Get
        Set
            Me.pHoraireVendredi1Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireVendredi2() As String
        Get
            Return Me.pHoraireVendredi2Field
        End Get
        Set
            Me.pHoraireVendredi2Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireVendredi3() As String
        Get
            Return Me.pHoraireVendredi3Field
        End Get
        Set
            Me.pHoraireVendredi3Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireVendredi4() As String
        Get
            Return Me.pHoraireVendredi4Field
        End Get
        Set
            Me.pHoraireVendredi4Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireSamedi1() As String
        Get
            Return Me.pHoraireSamedi1Field
        End Get
        Set
            Me.pHoraireSamedi1Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireSamedi2() As String
        Get
            Return Me.pHoraireSamedi2Field
        End Get
        Set
            Me.pHoraireSamedi2Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireSamedi3() As String
        Get
            Return Me.pHoraireSamedi3Field
        End Get
        Set
            Me.pHoraireSamedi3Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pHoraireSamedi4() As String
        Get
            ' The last of the numbered slots, and like the others it stays null until it is set or
            ' filled during deserialization.
            Return Me.pHoraireSamedi4Field
        End Get
        Set
            Me.pHoraireSamedi4Field = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.bank-directory.example/services/salutations.htm")>  _
Partial Public Class Collaborateur
    
    ''' <summary>
    ''' The error text is stored independently from the Ura error field, and nothing in this class
    ''' reacts to it being filled in.
    ''' </summary>
    Private pErreurField As String
    
    ''' <summary>
    ''' Every field in Collaborateur is a String, and each one starts out null until it is set
    ''' directly or by deserialization.
    ''' </summary>
    Private pCiviliteField As String
    
    Private pNomField As String
    
    Private pPrenomField As String
    
    Private pMnemoField As String
    
    ''' <summary>
    ''' Both identifiers are kept as String, so leading zeros survive, and the class does not link
    ''' them or require either one to be present.
    ''' </summary>
    Private pMatriculePerseField As String
    
    Private pMatriculePopixField As String
    
    Private pTelephoneCollaborateurField As String
    
    ''' <summary>
    ''' Each code has a separate label field next to it, and the class does not check that a label
    ''' agrees with its code.
    ''' </summary>
    Private pCopoField As String
    
    Private pLibelleCopoField As String
    
    Private pCtCopoField As String
    
    Private pLibelleCtCopoField As String
    
    ''' <summary>
    ''' The mail address is stored without any format check, so malformed or empty values pass
    ''' through unchanged.
    ''' </summary>
    Private pAdresseMailField As String
    
    ''' <summary>
    ''' This field and the two label fields that follow have the same names as fields in Ura, but
    ''' their values are stored independently of any Ura instance.
    ''' </summary>
    Private pUraField As String
    
    Private pLibelleLongUraField As String
    
    Private pLibelleCourtUraField As String
    
    ''' <summary>
    ''' The count is held as text, so a value such as "3" must be converted with something like
    ''' Integer.TryParse, and null or non-numeric text has to be handled by the caller.
    ''' </summary>
    Private pNbAffectationsField As String
    
    '''<remarks/>
    Public Property pErreur() As String
        Get
            ' Like all properties in this class, the getter returns the backing field directly, so
            ' reading never changes any state.
            Return Me.pErreurField
        End Get
        Set
            ' Assigning Nothing clears the stored error, and the class treats that no differently
            ' from any other value.
            Me.pErreurField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pCivilite() As String
        Get
            Return Me.pCiviliteField
        End Get
        Set
            Me.pCiviliteField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pNom() As String
        Get
            Return Me.pNomField
        End Get
        Set
            Me.pNomField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pPrenom() As String
        Get
            Return Me.pPrenomField
        End Get
        Set
            Me.pPrenomField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pMnemo() As String
        Get
            Return Me.pMnemoField
        End Get
        Set
            Me.pMnemoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pMatriculePerse() As String
        Get
            Return Me.pMatriculePerseField
        End Get
        Set
            Me.pMatriculePerseField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pMatriculePopix() As String
        Get
            ' Reading this identifier has no effect on pMatriculePerse, since each property reads
            ' only its own field.
            Return Me.pMatriculePopixField
        End Get
        Set
            Me.pMatriculePopixField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pTelephoneCollaborateur() As String
        Get
            Return Me.pTelephoneCollaborateurField
        End Get
        Set
            Me.pTelephoneCollaborateurField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pCopo() As String
        Get
            Return Me.pCopoField
        End Get
        Set
            Me.pCopoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pLibelleCopo() As String
        Get
            Return Me.pLibelleCopoField
        End Get
        Set
            Me.pLibelleCopoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pCtCopo() As String
        Get
            Return Me.pCtCopoField
        End Get
        Set
            Me.pCtCopoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pLibelleCtCopo() As String
        Get
            Return Me.pLibelleCtCopoField
        End Get
        Set
            Me.pLibelleCtCopoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pAdresseMail() As String
        Get
            Return Me.pAdresseMailField
        End Get
        Set
            Me.pAdresseMailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pUra() As String
        Get
            ' The getter returns this object's own copy of the code, which may differ from the
            ' pUra value of any Ura object the caller holds.
            Return Me.pUraField
        End Get
        Set
            Me.pUraField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pLibelleLongUra() As String
        Get
            Return Me.pLibelleLongUraField
        End Get
        Set
            Me.pLibelleLongUraField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pLibelleCourtUra() As String
        Get
            Return Me.pLibelleCourtUraField
        End Get
        Set
            Me.pLibelleCourtUraField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pNbAffectations() As String
        Get
            ' The getter returns the stored text unchanged, for example "0", "12" or an empty
            ' string, and never converts it to a number.
            Return Me.pNbAffectationsField
        End Get
        Set
            ' Any string can be assigned, including non-numeric text, because nothing here checks
            ' that the value represents a count.
            Me.pNbAffectationsField = value
        End Set
    End Property
End Class
