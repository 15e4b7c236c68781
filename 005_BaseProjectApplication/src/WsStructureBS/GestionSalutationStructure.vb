' Defines two serializable data carriers, Ura and Collaborateur, where every member is a String
' property over a private backing field and there is no logic beyond get and set. Both classes use
' the same salutations XML namespace through XmlType, so an XmlSerializer maps each public
' property to an element named after that property. Callers or the serializer fill the properties,
' and readers get back exactly what was stored, with no trimming, parsing or validation. The two
' classes share no state and need no call order, and Partial lets other files add members to
' either type.
Imports System
Imports System.Web.Services
Namespace WsStructureBS
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.LANVITOR.com/services/salutations.htm")>  _
Partial Public Class Ura

    ''' <summary>
    ''' Like every field in both classes, this starts as Nothing; XmlSerializer omits the element of
    ''' a property whose value is Nothing, so an unset field produces no XML element at all rather
    ''' than an empty one. SerializableAttribute makes runtime serialization copy these private
    ''' fields directly, so renaming a field changes that format even though the XML uses property
    ''' names.
    ''' </summary>
    Private pErreurField As String

    ''' <summary>
    ''' The two name parts are stored separately, and nothing in the class joins them, so any
    ''' combined display of nom and prenom is built by the caller.
    ''' </summary>
    Private pNomResponsableUraField As String

    Private pPrenomResponsableUraField As String

    ''' <summary>
    ''' Each rattachement code and its libelle field are independent strings; setting a code neither
    ''' looks up nor clears the matching label, so callers must keep every code/label pair
    ''' consistent themselves.
    ''' </summary>
    Private pUraRattachementFonctionnelField As String

    Private pLibelleUraRattachementFonctionnelField As String

    Private pUraRattachementHierarchiqueField As String

    Private pLibelleUraRattachementHierarchiqueField As String

    Private pTelephoneUraField As String

    Private pTelecopieUraField As String

    Private pAdresseNumeroBatimentField As String

    Private pAdresseNumeroVoieField As String

    Private pAdresseLieuField As String

    Private pAdresseCommuneField As String

    ''' <summary>
    ''' The type and both niveau values are held as String, so comparing them as numbers needs
    ''' parsing first; as text, "10" sorts before "9" because the first characters '1' and '9' are
    ''' compared.
    ''' </summary>
    Private pTypeUraField As String

    Private pNiveauRattachementHierarchiqueField As String

    Private pNiveauRattachementFonctionnelField As String

    ''' <summary>
    ''' The pUra, pLibelleLongUra and pLibelleCourtUra trio also exists on Collaborateur with
    ''' identical names and types, but the classes share no base type, so moving these values
    ''' between them is a property-by-property copy.
    ''' </summary>
    Private pUraField As String

    Private pLibelleLongUraField As String

    Private pLibelleCourtUraField As String

    ''' <summary>
    ''' Six single day fields, pHoraireLundi through pHoraireSamedi, sit beside four numbered fields
    ''' per day declared below; no code keeps a day's single value in step with its numbered ones,
    ''' and neither set has a Sunday field.
    ''' </summary>
    Private pHoraireLundiField As String

    Private pHoraireMardiField As String

    Private pHoraireMercrediField As String

    Private pHoraireJeudiField As String

    Private pHoraireVendrediField As String

    Private pHoraireSamediField As String

    ''' <summary>
    ''' Numbered slots 1 to 4 per day are independent strings; an unfilled slot stays Nothing and is
    ''' left out of the XML, so a receiver cannot tell a slot that was never set from one set to
    ''' Nothing.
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
    ''' As with every property in both classes, the getter returns the field unchanged and the
    ''' setter stores the value as given, including Nothing or an empty string; XmlSerializer
    ''' includes the property only because both accessors are public.
    ''' </summary>
    Public Property pErreur() As String
        Get
            Return Me.pErreurField
        End Get
        Set(ByVal value As String)
            Me.pErreurField = value
        End Set
    End Property

    ''' <summary>
    ''' No XmlElement attribute overrides naming, so the XML element name is the property name
    ''' itself; renaming this or any other property changes the element the other side of the
    ''' exchange expects.
    ''' </summary>
    Public Property pNomResponsableUra() As String
        Get
            Return Me.pNomResponsableUraField
        End Get
        Set(ByVal value As String)
            Me.pNomResponsableUraField = value
        End Set
    End Property

    Public Property pPrenomResponsableUra() As String
        Get
            Return Me.pPrenomResponsableUraField
        End Get
        Set(ByVal value As String)
            Me.pPrenomResponsableUraField = value
        End Set
    End Property

    Public Property pUraRattachementFonctionnel() As String
        Get
            Return Me.pUraRattachementFonctionnelField
        End Get
        Set(ByVal value As String)
            Me.pUraRattachementFonctionnelField = value
        End Set
    End Property

    Public Property pLibelleUraRattachementFonctionnel() As String
        Get
            Return Me.pLibelleUraRattachementFonctionnelField
        End Get
        Set(ByVal value As String)
            Me.pLibelleUraRattachementFonctionnelField = value
        End Set
    End Property

    Public Property pUraRattachementHierarchique() As String
        Get
            Return Me.pUraRattachementHierarchiqueField
        End Get
        Set(ByVal value As String)
            Me.pUraRattachementHierarchiqueField = value
        End Set
    End Property

    Public Property pLibelleUraRattachementHierarchique() As String
        Get
            Return Me.pLibelleUraRattachementHierarchiqueField
        End Get
        Set(ByVal value As String)
            Me.pLibelleUraRattachementHierarchiqueField = value
        End Set
    End Property

    ''' <summary>
    ''' Telephone and telecopie values are plain text with no format check, so any spacing or prefix
    ''' supplied by the caller is serialized exactly as given.
    ''' </summary>
    Public Property pTelephoneUra() As String
        Get
            Return Me.pTelephoneUraField
        End Get
        Set(ByVal value As String)
            Me.pTelephoneUraField = value
        End Set
    End Property

    Public Property pTelecopieUra() As String
        Get
            Return Me.pTelecopieUraField
        End Get
        Set(ByVal value As String)
            Me.pTelecopieUraField = value
        End Set
    End Property

    ''' <summary>
    ''' The address is split across four independent strings and is never assembled here; a caller
    ''' that needs a single address line must concatenate them and handle any part that is Nothing.
    ''' </summary>
    Public Property pAdresseNumeroBatiment() As String
        Get
            Return Me.pAdresseNumeroBatimentField
        End Get
        Set(ByVal value As String)
            Me.pAdresseNumeroBatimentField = value
        End Set
    End Property

    Public Property pAdresseNumeroVoie() As String
        Get
            Return Me.pAdresseNumeroVoieField
        End Get
        Set(ByVal value As String)
            Me.pAdresseNumeroVoieField = value
        End Set
    End Property

    Public Property pAdresseLieu() As String
        Get
            Return Me.pAdresseLieuField
        End Get
        Set(ByVal value As String)
            Me.pAdresseLieuField = value
        End Set
    End Property

    Public Property pAdresseCommune() As String
        Get
            Return Me.pAdresseCommuneField
        End Get
        Set(ByVal value As String)
            Me.pAdresseCommuneField = value
        End Set
    End Property

    Public Property pTypeUra() As String
        Get
            Return Me.pTypeUraField
        End Get
        Set(ByVal value As String)
            Me.pTypeUraField = value
        End Set
    End Property

    Public Property pNiveauRattachementHierarchique() As String
        Get
            Return Me.pNiveauRattachementHierarchiqueField
        End Get
        Set(ByVal value As String)
            Me.pNiveauRattachementHierarchiqueField = value
        End Set
    End Property

    Public Property pNiveauRattachementFonctionnel() As String
        Get
            Return Me.pNiveauRattachementFonctionnelField
        End Get
        Set(ByVal value As String)
            Me.pNiveauRattachementFonctionnelField = value
        End Set
    End Property

    ''' <summary>
    ''' This value is not checked against pUraRattachementFonctionnel or
    ''' pUraRattachementHierarchique, so nothing stops an instance from naming itself as its own
    ''' attachment.
    ''' </summary>
    Public Property pUra() As String
        Get
            Return Me.pUraField
        End Get
        Set(ByVal value As String)
            Me.pUraField = value
        End Set
    End Property

    Public Property pLibelleLongUra() As String
        Get
            Return Me.pLibelleLongUraField
        End Get
        Set(ByVal value As String)
            Me.pLibelleLongUraField = value
        End Set
    End Property

    Public Property pLibelleCourtUra() As String
        Get
            Return Me.pLibelleCourtUraField
        End Get
        Set(ByVal value As String)
            Me.pLibelleCourtUraField = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this day value does not touch pHoraireLundi1 to pHoraireLundi4; each of the five
    ''' Lundi properties is read and written on its own, and the same holds for every other day.
    ''' </summary>
    Public Property pHoraireLundi() As String
        Get
            Return Me.pHoraireLundiField
        End Get
        Set(ByVal value As String)
            Me.pHoraireLundiField = value
        End Set
    End Property

    Public Property pHoraireMardi() As String
        Get
            Return Me.pHoraireMardiField
        End Get
        Set(ByVal value As String)
            Me.pHoraireMardiField = value
        End Set
    End Property

    Public Property pHoraireMercredi() As String
        Get
            Return Me.pHoraireMercrediField
        End Get
        Set(ByVal value As String)
            Me.pHoraireMercrediField = value
        End Set
    End Property

    Public Property pHoraireJeudi() As String
        Get
            Return Me.pHoraireJeudiField
        End Get
        Set(ByVal value As String)
            Me.pHoraireJeudiField = value
        End Set
    End Property

    Public Property pHoraireVendredi() As String
        Get
            Return Me.pHoraireVendrediField
        End Get
        Set(ByVal value As String)
            Me.pHoraireVendrediField = value
        End Set
    End Property

    Public Property pHoraireSamedi() As String
        Get
            Return Me.pHoraireSamediField
        End Get
        Set(ByVal value As String)
            Me.pHoraireSamediField = value
        End Set
    End Property

    ''' <summary>
    ''' Slot properties follow the pattern day name plus 1 to 4; code that walks them in a loop must
    ''' name each one explicitly or use reflection, since they are not exposed as an array or
    ''' collection.
    ''' </summary>
    Public Property pHoraireLundi1() As String
        Get
            Return Me.pHoraireLundi1Field
        End Get
        Set(ByVal value As String)
            Me.pHoraireLundi1Field = value
        End Set
    End Property

    Public Property pHoraireLundi2() As String
        Get
            Return Me.pHoraireLundi2Field
        End Get
        Set(ByVal value As String)
            Me.pHoraireLundi2Field = value
        End Set
    End Property

    Public Property pHoraireLundi3() As String
        Get
            Return Me.pHoraireLundi3Field
        End Get
        Set(ByVal value As String)
            Me.pHoraireLundi3Field = value
        End Set
    End Property

    Public Property pHoraireLundi4() As String
        Get
            Return Me.pHoraireLundi4Field
        End Get
        Set(ByVal value As String)
            Me.pHoraireLundi4Field = value
        End Set
    End Property

    Public Property pHoraireMardi1() As String
        Get
            Return Me.pHoraireMardi1Field
        End Get
        Set(ByVal value As String)
            Me.pHoraireMardi1Field = value
        End Set
    End Property

    Public Property pHoraireMardi2() As String
        Get
            Return Me.pHoraireMardi2Field
        End Get
        Set(ByVal value As String)
            Me.pHoraireMardi2Field = value
        End Set
    End Property

    Public Property pHoraireMardi3() As String
        Get
            Return Me.pHoraireMardi3Field
        End Get
        Set(ByVal value As String)
            Me.pHoraireMardi3Field = value
        End Set
    End Property

    Public Property pHoraireMardi4() As String
        Get
            Return Me.pHoraireMardi4Field
        End Get
        Set(ByVal value As String)
            Me.pHoraireMardi4Field = value
        End Set
    End Property

    Public Property pHoraireMercredi1() As String
        Get
            Return Me.pHoraireMercredi1Field
        End Get
        Set(ByVal value As String)
            Me.pHoraireMercredi1Field = value
        End Set
    End Property

    Public Property pHoraireMercredi2() As String
        Get
            Return Me.pHoraireMercredi2Field
        End Get
        Set(ByVal value As String)
            Me.pHoraireMercredi2Field = value
        End Set
    End Property

    Public Property pHoraireMercredi3() As String
        Get
            Return Me.pHoraireMercredi3Field
        End Get
        Set(ByVal value As String)
            Me.pHoraireMercredi3Field = value
        End Set
    End Property

    Public Property pHoraireMercredi4() As String
        Get
            Return Me.pHoraireMercredi4Field
        End Get
        Set(ByVal value As String)
            Me.pHoraireMercredi4Field = value
        End Set
    End Property

    Public Property pHoraireJeudi1() As String
        Get
            Return Me.pHoraireJeudi1Field
        End Get
        Set(ByVal value As String)
            Me.pHoraireJeudi1Field = value
        End Set
    End Property

    Public Property pHoraireJeudi2() As String
        Get
            Return Me.pHoraireJeudi2Field
        End Get
        Set(ByVal value As String)
            Me.pHoraireJeudi2Field = value
        End Set
    End Property

    Public Property pHoraireJeudi3() As String
        Get
            Return Me.pHoraireJeudi3Field
        End Get
        Set(ByVal value As String)
            Me.pHoraireJeudi3Field = value
        End Set
    End Property

    Public Property pHoraireJeudi4() As String
        Get
            Return Me.pHoraireJeudi4Field
        End Get
        Set(ByVal value As String)
            Me.pHoraireJeudi4Field = value
        End Set
    End Property

    Public Property pHoraireVendredi1() As String
        Get
            Return Me.pHoraireVendredi1Field
        End Get
        Set(ByVal value As String)
            Me.pHoraireVendredi1Field = value
        End Set
    End Property

    Public Property pHoraireVendredi2() As String
        Get
            Return Me.pHoraireVendredi2Field
        End Get
        Set(ByVal value As String)
            Me.pHoraireVendredi2Field = value
        End Set
    End Property

    Public Property pHoraireVendredi3() As String
        Get
            Return Me.pHoraireVendredi3Field
        End Get
        Set(ByVal value As String)
            Me.pHoraireVendredi3Field = value
        End Set
    End Property

    Public Property pHoraireVendredi4() As String
        Get
            Return Me.pHoraireVendredi4Field
        End Get
        Set(ByVal value As String)
            Me.pHoraireVendredi4Field = value
        End Set
    End Property

    Public Property pHoraireSamedi1() As String
        Get
            Return Me.pHoraireSamedi1Field
        End Get
        Set(ByVal value As String)
            Me.pHoraireSamedi1Field = value
        End Set
    End Property

    Public Property pHoraireSamedi2() As String
        Get
            Return Me.pHoraireSamedi2Field
        End Get
        Set(ByVal value As String)
            Me.pHoraireSamedi2Field = value
        End Set
    End Property

    Public Property pHoraireSamedi3() As String
        Get
            Return Me.pHoraireSamedi3Field
        End Get
        Set(ByVal value As String)
            Me.pHoraireSamedi3Field = value
        End Set
    End Property

    Public Property pHoraireSamedi4() As String
        Get
            Return Me.pHoraireSamedi4Field
        End Get
        Set(ByVal value As String)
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
    ''' This pErreur is separate from Ura.pErreur; each instance carries its own value, and nothing
    ''' in the class fills it.
    ''' </summary>
    Private pErreurField As String

    ''' <summary>
    ''' Civilite, nom and prenom are stored apart, so any greeting that combines them is assembled
    ''' outside this class, which must also handle any part that is Nothing.
    ''' </summary>
    Private pCiviliteField As String

    Private pNomField As String

    Private pPrenomField As String

    Private pMnemoField As String

    ''' <summary>
    ''' The two matricule fields are kept side by side with no link or cross-check between them, and
    ''' either may be set without the other.
    ''' </summary>
    Private pMatriculePerseField As String

    Private pMatriculePopixField As String

    Private pTelephoneCollaborateurField As String

    ''' <summary>
    ''' Each copo code and its libelle, like the ct copo pair below, are independent strings;
    ''' updating a code leaves its label as it was.
    ''' </summary>
    Private pCopoField As String

    Private pLibelleCopoField As String

    Private pCtCopoField As String

    Private pLibelleCtCopoField As String

    ''' <summary>
    ''' The mail address is held as plain text with no format validation, so an invalid or empty
    ''' value is serialized as given.
    ''' </summary>
    Private pAdresseMailField As String

    ''' <summary>
    ''' Same property names and types as on Ura, so XML elements for these three values carry the
    ''' same names in both types.
    ''' </summary>
    Private pUraField As String

    Private pLibelleLongUraField As String

    Private pLibelleCourtUraField As String

    ''' <summary>
    ''' The count is held as a String, so arithmetic needs parsing first: Integer.Parse("3") + 1
    ''' gives 4, while "3" &amp; "1" gives "31". Integer.Parse throws on Nothing or non-numeric
    ''' text, while Integer.TryParse returns False instead.
    ''' </summary>
    Private pNbAffectationsField As String

    ''' <summary>
    ''' The accessor pattern matches Ura's: values pass through untouched, and both accessors stay
    ''' public so XmlSerializer keeps writing and reading the property.
    ''' </summary>
    Public Property pErreur() As String
        Get
            Return Me.pErreurField
        End Get
        Set(ByVal value As String)
            Me.pErreurField = value
        End Set
    End Property

    Public Property pCivilite() As String
        Get
            Return Me.pCiviliteField
        End Get
        Set(ByVal value As String)
            Me.pCiviliteField = value
        End Set
    End Property

    Public Property pNom() As String
        Get
            Return Me.pNomField
        End Get
        Set(ByVal value As String)
            Me.pNomField = value
        End Set
    End Property

    Public Property pPrenom() As String
        Get
            Return Me.pPrenomField
        End Get
        Set(ByVal value As String)
            Me.pPrenomField = value
        End Set
    End Property

    Public Property pMnemo() As String
        Get
            Return Me.pMnemoField
        End Get
        Set(ByVal value As String)
            Me.pMnemoField = value
        End Set
    End Property

    Public Property pMatriculePerse() As String
        Get
            Return Me.pMatriculePerseField
        End Get
        Set(ByVal value As String)
            Me.pMatriculePerseField = value
        End Set
    End Property

    Public Property pMatriculePopix() As String
        Get
            Return Me.pMatriculePopixField
        End Get
        Set(ByVal value As String)
            Me.pMatriculePopixField = value
        End Set
    End Property

    Public Property pTelephoneCollaborateur() As String
        Get
            Return Me.pTelephoneCollaborateurField
        End Get
        Set(ByVal value As String)
            Me.pTelephoneCollaborateurField = value
        End Set
    End Property

    Public Property pCopo() As String
        Get
            Return Me.pCopoField
        End Get
        Set(ByVal value As String)
            Me.pCopoField = value
        End Set
    End Property

    Public Property pLibelleCopo() As String
        Get
            Return Me.pLibelleCopoField
        End Get
        Set(ByVal value As String)
            Me.pLibelleCopoField = value
        End Set
    End Property

    Public Property pCtCopo() As String
        Get
            Return Me.pCtCopoField
        End Get
        Set(ByVal value As String)
            Me.pCtCopoField = value
        End Set
    End Property

    Public Property pLibelleCtCopo() As String
        Get
            Return Me.pLibelleCtCopoField
        End Get
        Set(ByVal value As String)
            Me.pLibelleCtCopoField = value
        End Set
    End Property

    Public Property pAdresseMail() As String
        Get
            Return Me.pAdresseMailField
        End Get
        Set(ByVal value As String)
            Me.pAdresseMailField = value
        End Set
    End Property

    Public Property pUra() As String
        Get
            Return Me.pUraField
        End Get
        Set(ByVal value As String)
            Me.pUraField = value
        End Set
    End Property

    Public Property pLibelleLongUra() As String
        Get
            Return Me.pLibelleLongUraField
        End Get
        Set(ByVal value As String)
            Me.pLibelleLongUraField = value
        End Set
    End Property

    Public Property pLibelleCourtUra() As String
        Get
            Return Me.pLibelleCourtUraField
        End Get
        Set(ByVal value As String)
            Me.pLibelleCourtUraField = value
        End Set
    End Property

    ''' <summary>
    ''' A setter that accepts any text means a value such as "abc" round-trips through serialization
    ''' unchanged; only consumers that parse it will notice.
    ''' </summary>
    Public Property pNbAffectations() As String
        Get
            Return Me.pNbAffectationsField
        End Get
        Set(ByVal value As String)
            Me.pNbAffectationsField = value
        End Set
    End Property
End Class
End Namespace
