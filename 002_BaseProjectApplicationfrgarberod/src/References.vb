' Defines two data carriers, Ura and Collaborateur. Every member is a String kept in a private
' backing field and exposed through a public read/write property whose accessors hold no logic.
' The types are shaped for XmlSerializer: each public property maps by its own name to an XML
' element in the namespace set on its class, so an instance is filled when a payload is
' deserialized and is then read property by property by calling code. Nothing here validates,
' converts or links values. The two classes share the names pErreur, pUra, pLibelleLongUra and
' pLibelleCourtUra, but each keeps its own independent copy. No call order is required: any
' property may be set or read at any time, and one never set returns Nothing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The XmlType Namespace places Ura in that namespace, so the incoming element names and namespace
''' must match for properties to be filled. XmlSerializer skips elements it cannot bind and leaves
''' their properties Nothing. Serializable lets runtime serialization copy the private fields by
''' name. DebuggerStepThrough makes the debugger step over these accessors, and DesignerCategory
''' keeps the file in code view. With no declared constructor, the implicit parameterless one that
''' XmlSerializer needs exists; adding a parameterized constructor without keeping a parameterless
''' one would stop deserialization.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.directory-services.example/services/salutations.htm")>  _
Public Class Ura
    
    ''' <summary>
    ''' Backing field for pErreur. Like every field here, it starts as Nothing and holds whatever
    ''' text the payload or a caller assigns; no code in this class reads or interprets it.
    ''' </summary>
    Private pErreurField As String
    
    Private pNomResponsableUraField As String
    
    Private pPrenomResponsableUraField As String
    
    ''' <summary>
    ''' pUraRattachementFonctionnel and its label pLibelleUraRattachementFonctionnel are separate
    ''' strings. Nothing ties one to the other, so updating one without the other leaves them out of
    ''' step.
    ''' </summary>
    Private pUraRattachementFonctionnelField As String
    
    Private pLibelleUraRattachementFonctionnelField As String
    
    ''' <summary>
    ''' The hierarchical pair follows the same rule as the functional pair above: two independent
    ''' strings with no consistency check between them.
    ''' </summary>
    Private pUraRattachementHierarchiqueField As String
    
    Private pLibelleUraRattachementHierarchiqueField As String
    
    ''' <summary>
    ''' Telephone and fax are kept as text rather than numbers, so leading zeros, spaces and
    ''' punctuation survive serialization exactly as received.
    ''' </summary>
    Private pTelephoneUraField As String
    
    Private pTelecopieUraField As String
    
    ''' <summary>
    ''' The address is split across four independent fields with no combined property. A caller
    ''' building a full address must join them itself and handle any of them being Nothing.
    ''' </summary>
    Private pAdresseNumeroBatimentField As String
    
    Private pAdresseNumeroVoieField As String
    
    Private pAdresseLieuField As String
    
    Private pAdresseCommuneField As String
    
    ''' <summary>
    ''' The type is free text, not an enum, so any value the payload carries is accepted and stored
    ''' unchanged.
    ''' </summary>
    Private pTypeUraField As String
    
    ''' <summary>
    ''' Both level fields are strings even if they hold digits. Comparing them as strings orders
    ''' "10" before "9", so callers that rank levels must convert them to numbers first.
    ''' </summary>
    Private pNiveauRattachementHierarchiqueField As String
    
    Private pNiveauRattachementFonctionnelField As String
    
    ''' <summary>
    ''' pUra has the same element name as Collaborateur.pUra, but the two are unrelated copies. Any
    ''' matching between a collaborator and a Ura happens in calling code by comparing these
    ''' strings, and VB's default Option Compare Binary makes that comparison case-sensitive.
    ''' </summary>
    Private pUraField As String
    
    Private pLibelleLongUraField As String
    
    Private pLibelleCourtUraField As String
    
    ''' <summary>
    ''' Each day from Lundi to Samedi has one unnumbered schedule field here; there is no Sunday
    ''' member. Together with the numbered slots below, that makes thirty schedule fields in all.
    ''' </summary>
    Private pHoraireLundiField As String
    
    Private pHoraireMardiField As String
    
    Private pHoraireMercrediField As String
    
    Private pHoraireJeudiField As String
    
    Private pHoraireVendrediField As String
    
    Private pHoraireSamediField As String
    
    ''' <summary>
    ''' Slots 1 to 4 for each day are independent strings, and no code derives the unnumbered day
    ''' value from them or the reverse. A day with only slots 1 and 2 present leaves 3 and 4 as
    ''' Nothing, so readers must check each slot separately.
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
    ''' stores value without checks, so Nothing and empty strings are kept as given. XmlSerializer
    ''' uses the property name as the element name, so renaming a property changes the XML it reads
    ''' and writes.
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
    
    ''' <summary>
    ''' Returns the Ura identifier exactly as stored, with no trimming or case folding. Callers that
    ''' compare it with Collaborateur.pUra get a match only if the two strings are identical.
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
    ''' The first of the thirty schedule properties. Its value is opaque text; this class neither
    ''' parses times nor checks that a day's slots agree with it.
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
    ''' The last schedule property. Adding a Sunday or a fifth slot means adding both a field and a
    ''' property, and the payload must carry a matching element for the new property to be filled.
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
''' Collaborateur carries the same attributes and namespace as Ura, so the same binding rules apply.
''' Its implicit parameterless constructor is likewise what XmlSerializer relies on to create
''' instances.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.directory-services.example/services/salutations.htm")>  _
Public Class Collaborateur
    
    ''' <summary>
    ''' Backing field for Collaborateur.pErreur. It is separate from the Ura field of the same name,
    ''' and a value in one never appears in the other.
    ''' </summary>
    Private pErreurField As String
    
    ''' <summary>
    ''' Civility, last name and first name are three free-text fields with no formatting applied.
    ''' Display code must assemble them and cope with any being Nothing.
    ''' </summary>
    Private pCiviliteField As String
    
    Private pNomField As String
    
    Private pPrenomField As String
    
    ''' <summary>
    ''' pMnemo, pMatriculePerse and pMatriculePopix are three separate identifiers held as text.
    ''' None is checked for presence, format or uniqueness here, so two instances may carry the same
    ''' value.
    ''' </summary>
    Private pMnemoField As String
    
    Private pMatriculePerseField As String
    
    Private pMatriculePopixField As String
    
    Private pTelephoneCollaborateurField As String
    
    ''' <summary>
    ''' pCopo pairs with pLibelleCopo, and pCtCopo pairs with pLibelleCtCopo. Each pair is two
    ''' independent strings, so a value and its label can disagree if only one is set.
    ''' </summary>
    Private pCopoField As String
    
    Private pLibelleCopoField As String
    
    Private pCtCopoField As String
    
    Private pLibelleCtCopoField As String
    
    ''' <summary>
    ''' The mail address is stored as received, with no syntax check. Callers sending mail must
    ''' validate it themselves.
    ''' </summary>
    Private pAdresseMailField As String
    
    ''' <summary>
    ''' These three Ura fields repeat names found on the Ura class, but they are filled only from
    ''' the collaborator payload. Nothing copies them to or from a Ura instance.
    ''' </summary>
    Private pUraField As String
    
    Private pLibelleLongUraField As String
    
    Private pLibelleCourtUraField As String
    
    ''' <summary>
    ''' The count is held as a String, so numeric use needs a conversion in calling code. CInt("3")
    ''' yields 3, CInt("") throws InvalidCastException, and CInt on a Nothing string yields 0, so an
    ''' empty element and a missing element behave differently.
    ''' </summary>
    Private pNbAffectationsField As String
    
    ''' <summary>
    ''' Same pass-through as the Ura property: no validation, and the value is independent of
    ''' Ura.pErreur.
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
    ''' Returns the count text exactly as stored, so a payload value of "0" comes back as "0" while
    ''' a missing element comes back as Nothing. Callers that treat these cases alike must do so
    ''' explicitly.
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
