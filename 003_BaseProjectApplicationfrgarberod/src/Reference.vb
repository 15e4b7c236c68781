' Defines two plain XML data types, Ura and Collaborateur, whose every member is a String property
' over a private backing field, with no logic, validation or defaults. XmlSerializer maps each
' public read/write property to a child element of the same name, under the namespace given in
' each class's XmlTypeAttribute, so the property names form the XML contract. Callers or a
' serializer set the properties and other code reads them; no member reads or changes another, and
' the two classes share no state. With Option Strict Off, implicit narrowing conversions compile,
' so an Integer assigned to any of these properties is stored as its text form.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://services.example/services/salutations.htm")>  _
Public Class Ura
    
    ''' <summary>
    ''' These backing fields hold the values that the properties below expose. Because the class is
    ''' marked Serializable, formatters that serialize fields use these field names, so renaming a
    ''' field can break reading data written before the rename. XmlSerializer uses only the property
    ''' names.
    ''' </summary>
    Private pErreurField As String
    
    Private pNomResponsableUraField As String
    
    Private pPrenomResponsableUraField As String
    
    ''' <summary>
    ''' The code field and its label field below are stored independently. Setting one never updates
    ''' or checks the other, so a caller that changes a code must set the matching label itself.
    ''' </summary>
    Private pUraRattachementFonctionnelField As String
    
    Private pLibelleUraRattachementFonctionnelField As String
    
    ''' <summary>
    ''' This pair is independent in the same way as the pair above: the class keeps no link between
    ''' the two strings.
    ''' </summary>
    Private pUraRattachementHierarchiqueField As String
    
    Private pLibelleUraRattachementHierarchiqueField As String
    
    ''' <summary>
    ''' Telephone and fax values are plain text with no format, length or digit check, so "01 23 45"
    ''' and "" are both stored as given.
    ''' </summary>
    Private pTelephoneUraField As String
    
    Private pTelecopieUraField As String
    
    ''' <summary>
    ''' The address is split across four separate strings, and any of them can be Nothing while the
    ''' others are set. Nothing here assembles them, so the caller chooses any display order or
    ''' separator.
    ''' </summary>
    Private pAdresseNumeroBatimentField As String
    
    Private pAdresseNumeroVoieField As String
    
    Private pAdresseLieuField As String
    
    Private pAdresseCommuneField As String
    
    ''' <summary>
    ''' pTypeUra takes any text. No set of allowed values is enforced here, so a misspelt value
    ''' passes through unchanged.
    ''' </summary>
    Private pTypeUraField As String
    
    ''' <summary>
    ''' Levels are kept as text, so "10" &lt; "9" is True under string ordering. Callers that need
    ''' numeric order must parse the value first, and parsing fails for empty or non-numeric text.
    ''' </summary>
    Private pNiveauRattachementHierarchiqueField As String
    
    Private pNiveauRattachementFonctionnelField As String
    
    ''' <summary>
    ''' The member names pUra, pLibelleLongUra and pLibelleCourtUra also appear in Collaborateur.
    ''' The two classes hold separate copies, and nothing keeps them in step.
    ''' </summary>
    Private pUraField As String
    
    Private pLibelleLongUraField As String
    
    ''' <summary>
    ''' The long and short labels are independent strings; nothing derives the short one from the
    ''' long one or checks its length.
    ''' </summary>
    Private pLibelleCourtUraField As String
    
    ''' <summary>
    ''' Six per-day fields follow. Each is independent of the four numbered fields for the same day
    ''' declared further down.
    ''' </summary>
    Private pHoraireLundiField As String
    
    Private pHoraireMardiField As String
    
    Private pHoraireMercrediField As String
    
    Private pHoraireJeudiField As String
    
    Private pHoraireVendrediField As String
    
    Private pHoraireSamediField As String
    
    ''' <summary>
    ''' Each day has four numbered fields. The class does not order, join or check them against each
    ''' other or against the per-day field above, so a value in slot 3 with slots 1 and 2 empty is
    ''' accepted.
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
            ' Getters return the stored reference as is. No field has an initializer, so each
            ' getter returns Nothing until a caller or the deserializer sets the value.
            Return Me.pErreurField
        End Get
        Set
            ' Setters store any value, including Nothing or an empty string. XmlSerializer omits a
            ' property left as Nothing from the XML it writes, while it writes an empty string as
            ' an empty element.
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
            ' pAdresseLieu is read and written on its own; no setter here fills or clears the
            ' other address parts.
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
            ' pUra is stored like every other member, with no uniqueness or non-empty rule, so two
            ' Ura objects can carry the same value.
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
            ' The hours are free text with no time format imposed, so any string a caller or the
            ' XML supplies comes back unchanged.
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
            ' Reading one numbered slot never falls back to another slot or to pHoraireLundi when
            ' its value is Nothing.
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
            ' This is the last of the 24 numbered slots, four for each of six days. Adding another
            ' day or a fifth slot needs a new field and property pair, and the new XML element
            ' takes the new property's name.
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
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://services.example/services/salutations.htm")>  _
Public Class Collaborateur
    
    ''' <summary>
    ''' Collaborateur follows the same pattern as Ura, with one private String per public property.
    ''' Field names matter to the field-based formatters enabled by SerializableAttribute, while
    ''' XmlSerializer sees only the properties.
    ''' </summary>
    Private pErreurField As String
    
    ''' <summary>
    ''' pCivilite accepts any text; no list of allowed values is enforced.
    ''' </summary>
    Private pCiviliteField As String
    
    Private pNomField As String
    
    Private pPrenomField As String
    
    ''' <summary>
    ''' pMnemo has no length or case rule. Under VB's default binary comparison, "abc" = "ABC" is
    ''' False, so callers comparing values decide case handling themselves.
    ''' </summary>
    Private pMnemoField As String
    
    ''' <summary>
    ''' The two matricule fields are separate strings with no cross-check, so either can be set
    ''' while the other stays Nothing.
    ''' </summary>
    Private pMatriculePerseField As String
    
    Private pMatriculePopixField As String
    
    Private pTelephoneCollaborateurField As String
    
    ''' <summary>
    ''' As in Ura, each code field and its label field are set separately, so a changed pCopo with a
    ''' stale pLibelleCopo is not detected here.
    ''' </summary>
    Private pCopoField As String
    
    Private pLibelleCopoField As String
    
    ''' <summary>
    ''' pCtCopo and pLibelleCtCopo form a second independent code and label pair, with no relation
    ''' enforced to pCopo.
    ''' </summary>
    Private pCtCopoField As String
    
    Private pLibelleCtCopoField As String
    
    ''' <summary>
    ''' The mail address is stored without any syntax check.
    ''' </summary>
    Private pAdresseMailField As String
    
    ''' <summary>
    ''' These three fields hold copies of text only. The class holds no reference to an Ura object,
    ''' so changing an Ura instance does not update them.
    ''' </summary>
    Private pUraField As String
    
    Private pLibelleLongUraField As String
    
    Private pLibelleCourtUraField As String
    
    ''' <summary>
    ''' The count is held as a String, so "12" sorts before "9" in string order. Integer.TryParse
    ''' returns False for "" or Nothing without throwing, while an implicit conversion throws
    ''' InvalidCastException on "".
    ''' </summary>
    Private pNbAffectationsField As String
    
    '''<remarks/>
    Public Property pErreur() As String
        Get
            ' As in Ura, the getter returns Nothing until the value is set.
            Return Me.pErreurField
        End Get
        Set
            ' pErreur is set and read like any other member; nothing in the class inspects it or
            ' changes behaviour based on it.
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
            ' The getter returns whatever text was stored, including values with surrounding
            ' spaces, since nothing trims it.
            Return Me.pAdresseMailField
        End Get
        Set
            Me.pAdresseMailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pUra() As String
        Get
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
            ' The getter returns the raw text. With Option Strict Off, obj.pNbAffectations + 1
            ' does numeric addition when the text is "3", giving 4, but throws
            ' InvalidCastException when the text is empty.
            Return Me.pNbAffectationsField
        End Get
        Set
            ' Under Option Strict Off, assigning an Integer here stores its text, so 5 becomes
            ' "5".
            Me.pNbAffectationsField = value
        End Set
    End Property
End Class
