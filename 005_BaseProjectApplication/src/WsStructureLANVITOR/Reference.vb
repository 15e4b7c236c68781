' Defines two data-carrying classes, Ura and Collaborateur, that hold values exchanged as XML,
' with every value typed as String. Each class pairs a private field with a public read/write
' property that does nothing but read or write that field. XmlSerializer works through those
' public properties: it writes each non-null one as an element named after the property and fills
' them back in when reading. The two classes share no base type or references. A collaborator
' record points at a Ura record only through the string in its own pUra property. Option Strict
' Off allows implicit narrowing and late binding in this file, but every assignment here is String
' to String, so it has no effect.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WsStructureLANVITOR
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.LANVITOR.com/services/salutations.htm")>  _
    Partial Public Class Ura
        
        ''' <summary>
        ''' Every field starts as Nothing until its setter runs or a deserializer assigns it.
        ''' XmlSerializer omits null string members when writing, so a field left unset produces no
        ''' element at all rather than an empty one. On reading, a missing element leaves the field
        ''' Nothing, not an empty string, so callers must test for both.
        ''' </summary>
        Private pErreurField As String
        
        Private pNomResponsableUraField As String
        
        Private pPrenomResponsableUraField As String
        
        ''' <summary>
        ''' The functional link is kept as a code field and a separate label field, and the
        ''' hierarchical link below follows the same pairing. Setting one member of a pair never
        ''' updates the other, so a caller that changes a code must also set the matching label.
        ''' </summary>
        Private pUraRattachementFonctionnelField As String
        
        Private pLibelleUraRattachementFonctionnelField As String
        
        Private pUraRattachementHierarchiqueField As String
        
        Private pLibelleUraRattachementHierarchiqueField As String
        
        ''' <summary>
        ''' Phone and fax values stay strings, which keeps leading zeros and separators. A numeric
        ''' type would turn "0123" into 123.
        ''' </summary>
        Private pTelephoneUraField As String
        
        Private pTelecopieUraField As String
        
        ''' <summary>
        ''' The address is split across four separate strings. This class has no member that joins
        ''' them, so any formatting or ordering of the parts is up to the caller.
        ''' </summary>
        Private pAdresseNumeroBatimentField As String
        
        Private pAdresseNumeroVoieField As String
        
        Private pAdresseLieuField As String
        
        Private pAdresseCommuneField As String
        
        Private pTypeUraField As String
        
        ''' <summary>
        ''' Both level values are strings even if they hold numbers, so a comparison with = or &lt;
        ''' is textual. For example "10" &lt; "9" is True because '1' sorts before '9', so parse
        ''' them before comparing numerically.
        ''' </summary>
        Private pNiveauRattachementHierarchiqueField As String
        
        Private pNiveauRattachementFonctionnelField As String
        
        ''' <summary>
        ''' The same names pUra, pLibelleLongUra and pLibelleCourtUra also appear in Collaborateur.
        ''' Because the classes are unrelated types, those values must be copied between instances
        ''' by hand.
        ''' </summary>
        Private pUraField As String
        
        Private pLibelleLongUraField As String
        
        Private pLibelleCourtUraField As String
        
        ''' <summary>
        ''' Six day names each get one unsuffixed field, followed further down by four numbered
        ''' fields, for 30 schedule fields in total. All of them are free text with no parsing or
        ''' checks, and no field exists for a seventh day.
        ''' </summary>
        Private pHoraireLundiField As String
        
        Private pHoraireMardiField As String
        
        Private pHoraireMercrediField As String
        
        Private pHoraireJeudiField As String
        
        Private pHoraireVendrediField As String
        
        Private pHoraireSamediField As String
        
        ''' <summary>
        ''' Each day has exactly four numbered slots, 1 to 4. A fifth value for a day has nowhere to
        ''' go unless a new field and property are added, and that would also add a new XML element.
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
        ''' XmlSerializer only handles public members it can both read and write, so every property
        ''' here keeps both Get and Set. Removing a setter would drop that value from the XML in
        ''' both directions.
        ''' </summary>
        Public Property pErreur() As String
            Get
                Return Me.pErreurField
            End Get
            Set
                ' The setter stores the value as given, with no trimming, validation or change
                ' notification. Nothing, an empty string and duplicates of other fields are all
                ' accepted.
                Me.pErreurField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Surname and given name of the responsible person are stored separately. No combined
        ''' display name is built here.
        ''' </summary>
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
        
        ''' <summary>
        ''' The hierarchical code is independent of the functional code above. The two may hold the
        ''' same value or different ones, and nothing here compares them.
        ''' </summary>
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
        ''' Returns the stored string unchanged. No normalisation of spacing or prefixes happens on
        ''' either get or set.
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
        
        ''' <summary>
        ''' Exposes the hierarchical level as raw text. Convert it with Integer.TryParse rather than
        ''' Integer.Parse when it may be Nothing or empty, because Parse throws on both.
        ''' </summary>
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
        ''' This value is what a Collaborateur instance's pUra has to equal to refer to this record.
        ''' With VB's default binary comparison, = is case-sensitive, so "ab" and "AB" do not match.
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
        ''' The unsuffixed day property and its numbered siblings are separate storage. Writing
        ''' pHoraireLundi leaves pHoraireLundi1 through pHoraireLundi4 untouched, and the reverse
        ''' holds too.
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
        ''' The first numbered slot for this day. Slots are independent, so a caller may fill slot 3
        ''' while slots 1 and 2 stay Nothing, and those empty slots are then missing from the
        ''' written XML.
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
        
        ''' <summary>
        ''' The next day's four numbered properties follow the same pattern as the previous block:
        ''' one field each, with no ordering or overlap check between slots.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same four-slot pattern for the third day name. Nothing enforces that slot 1 comes before
        ''' slot 2 in time or value.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same four-slot pattern for the fourth day name, with each slot stored and returned
        ''' verbatim.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same four-slot pattern for the fifth day name, each slot independent of the unsuffixed
        ''' pHoraireVendredi.
        ''' </summary>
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
        
        ''' <summary>
        ''' Last day block of the pattern. It closes the 24 numbered schedule properties of this
        ''' class.
        ''' </summary>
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
        ''' The final property of Ura. The class has no constructor, so a new instance has all 48
        ''' string fields set to Nothing.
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
        ''' Independent of Ura.pErreurField despite the same name. Copying an Ura does not fill this
        ''' field, and the two classes carry separate values.
        ''' </summary>
        Private pErreurField As String
        
        Private pCiviliteField As String
        
        ''' <summary>
        ''' Name parts are held apart, with civility in its own field. No combined name or
        ''' formatting is built here.
        ''' </summary>
        Private pNomField As String
        
        Private pPrenomField As String
        
        Private pMnemoField As String
        
        ''' <summary>
        ''' Two distinct identifiers are held side by side as strings, which keeps any leading
        ''' zeros. Setting one never fills or checks the other.
        ''' </summary>
        Private pMatriculePerseField As String
        
        Private pMatriculePopixField As String
        
        Private pTelephoneCollaborateurField As String
        
        ''' <summary>
        ''' Two code/label pairs follow: pCopo with pLibelleCopo, and pCtCopo with pLibelleCtCopo.
        ''' As in Ura, each label must be set together with its code, because nothing keeps them in
        ''' step.
        ''' </summary>
        Private pCopoField As String
        
        Private pLibelleCopoField As String
        
        Private pCtCopoField As String
        
        Private pLibelleCtCopoField As String
        
        ''' <summary>
        ''' Stored as plain text with no address-format check. An empty or malformed value is kept
        ''' and serialized as given.
        ''' </summary>
        Private pAdresseMailField As String
        
        ''' <summary>
        ''' This string is the only link from a collaborator to a Ura record. A lookup must compare
        ''' it with Ura.pUra, and the long and short labels here are copies that can differ from the
        ''' Ura record's own.
        ''' </summary>
        Private pUraField As String
        
        Private pLibelleLongUraField As String
        
        Private pLibelleCourtUraField As String
        
        ''' <summary>
        ''' The count of assignments is held as text. For example, "12" sorts before "3" as a
        ''' string, and Integer.Parse throws on Nothing or "", so parse defensively before doing
        ''' arithmetic or sorting.
        ''' </summary>
        Private pNbAffectationsField As String
        
        ''' <summary>
        ''' A plain pass-through like the rest. Reading it never fails and returns Nothing when no
        ''' value was set or deserialized.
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
        
        ''' <summary>
        ''' The getter returns the stored text exactly, with no padding or conversion. A caller
        ''' comparing identifiers must apply any padding rules itself.
        ''' </summary>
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
        ''' Returns the address string unchanged. Callers sending mail must handle Nothing and empty
        ''' values, which this property allows.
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
        ''' Last property of Collaborateur. Like every property here it has no locking, so sharing
        ''' one instance across threads needs external synchronisation.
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
End Namespace
