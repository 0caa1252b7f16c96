Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("pointageDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class pointageDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablecaisses As caissesDataTable
    
    Private tabledimension As dimensionDataTable
    
    Private tablelibelle As libelleDataTable
    
    Private tableproduits As produitsDataTable
    
    Private tableventes As ventesDataTable
    
    Private tablereference As referenceDataTable
    
    Private tabletaille As tailleDataTable
    
    Private tablecouleur As couleurDataTable
    
    Private tableventescompletes As ventescompletesDataTable
    
    Private tableproduitscomplets As produitscompletsDataTable
    
    Private tablejournal As journalDataTable
    
    Private tablecaisses1 As caisses1DataTable
    
    Private tableparametres As parametresDataTable
    
    Private tablepromotions As promotionsDataTable
    
    Private tableprix_vente As prix_venteDataTable
    
    Private tablepromotions_exceptions As promotions_exceptionsDataTable
    
    Private tableretour_entete As retour_enteteDataTable
    
    Private tableretour_inventaire_ligne As retour_inventaire_ligneDataTable
    
    Private tableretour As retourDataTable
    
    Private tableprint As printDataTable
    
    Private tableETAT_RET As ETAT_RETDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("caisses")) Is Nothing) Then
                MyBase.Tables.Add(New caissesDataTable(ds.Tables("caisses")))
            End If
            If (Not (ds.Tables("dimension")) Is Nothing) Then
                MyBase.Tables.Add(New dimensionDataTable(ds.Tables("dimension")))
            End If
            If (Not (ds.Tables("libelle")) Is Nothing) Then
                MyBase.Tables.Add(New libelleDataTable(ds.Tables("libelle")))
            End If
            If (Not (ds.Tables("produits")) Is Nothing) Then
                MyBase.Tables.Add(New produitsDataTable(ds.Tables("produits")))
            End If
            If (Not (ds.Tables("ventes")) Is Nothing) Then
                MyBase.Tables.Add(New ventesDataTable(ds.Tables("ventes")))
            End If
            If (Not (ds.Tables("reference")) Is Nothing) Then
                MyBase.Tables.Add(New referenceDataTable(ds.Tables("reference")))
            End If
            If (Not (ds.Tables("taille")) Is Nothing) Then
                MyBase.Tables.Add(New tailleDataTable(ds.Tables("taille")))
            End If
            If (Not (ds.Tables("couleur")) Is Nothing) Then
                MyBase.Tables.Add(New couleurDataTable(ds.Tables("couleur")))
            End If
            If (Not (ds.Tables("ventescompletes")) Is Nothing) Then
                MyBase.Tables.Add(New ventescompletesDataTable(ds.Tables("ventescompletes")))
            End If
            If (Not (ds.Tables("produitscomplets")) Is Nothing) Then
                MyBase.Tables.Add(New produitscompletsDataTable(ds.Tables("produitscomplets")))
            End If
            If (Not (ds.Tables("journal")) Is Nothing) Then
                MyBase.Tables.Add(New journalDataTable(ds.Tables("journal")))
            End If
            If (Not (ds.Tables("caisses1")) Is Nothing) Then
                MyBase.Tables.Add(New caisses1DataTable(ds.Tables("caisses1")))
            End If
            If (Not (ds.Tables("parametres")) Is Nothing) Then
                MyBase.Tables.Add(New parametresDataTable(ds.Tables("parametres")))
            End If
            If (Not (ds.Tables("promotions")) Is Nothing) Then
                MyBase.Tables.Add(New promotionsDataTable(ds.Tables("promotions")))
            End If
            If (Not (ds.Tables("prix_vente")) Is Nothing) Then
                MyBase.Tables.Add(New prix_venteDataTable(ds.Tables("prix_vente")))
            End If
            If (Not (ds.Tables("promotions_exceptions")) Is Nothing) Then
                MyBase.Tables.Add(New promotions_exceptionsDataTable(ds.Tables("promotions_exceptions")))
            End If
            If (Not (ds.Tables("retour_entete")) Is Nothing) Then
                MyBase.Tables.Add(New retour_enteteDataTable(ds.Tables("retour_entete")))
            End If
            If (Not (ds.Tables("retour_inventaire_ligne")) Is Nothing) Then
                MyBase.Tables.Add(New retour_inventaire_ligneDataTable(ds.Tables("retour_inventaire_ligne")))
            End If
            If (Not (ds.Tables("retour")) Is Nothing) Then
                MyBase.Tables.Add(New retourDataTable(ds.Tables("retour")))
            End If
            If (Not (ds.Tables("print")) Is Nothing) Then
                MyBase.Tables.Add(New printDataTable(ds.Tables("print")))
            End If
            If (Not (ds.Tables("ETAT_RET")) Is Nothing) Then
                MyBase.Tables.Add(New ETAT_RETDataTable(ds.Tables("ETAT_RET")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property caisses() As caissesDataTable
        Get
            Return Me.tablecaisses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dimension() As dimensionDataTable
        Get
            Return Me.tabledimension
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property libelle() As libelleDataTable
        Get
            Return Me.tablelibelle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property produits() As produitsDataTable
        Get
            Return Me.tableproduits
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ventes() As ventesDataTable
        Get
            Return Me.tableventes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property reference() As referenceDataTable
        Get
            Return Me.tablereference
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property taille() As tailleDataTable
        Get
            Return Me.tabletaille
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property couleur() As couleurDataTable
        Get
            Return Me.tablecouleur
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ventescompletes() As ventescompletesDataTable
        Get
            Return Me.tableventescompletes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property produitscomplets() As produitscompletsDataTable
        Get
            Return Me.tableproduitscomplets
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property journal() As journalDataTable
        Get
            Return Me.tablejournal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property caisses1() As caisses1DataTable
        Get
            Return Me.tablecaisses1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property parametres() As parametresDataTable
        Get
            Return Me.tableparametres
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property promotions() As promotionsDataTable
        Get
            Return Me.tablepromotions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property prix_vente() As prix_venteDataTable
        Get
            Return Me.tableprix_vente
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property promotions_exceptions() As promotions_exceptionsDataTable
        Get
            Return Me.tablepromotions_exceptions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property retour_entete() As retour_enteteDataTable
        Get
            Return Me.tableretour_entete
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property retour_inventaire_ligne() As retour_inventaire_ligneDataTable
        Get
            Return Me.tableretour_inventaire_ligne
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property retour() As retourDataTable
        Get
            Return Me.tableretour
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property print() As printDataTable
        Get
            Return Me.tableprint
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ETAT_RET() As ETAT_RETDataTable
        Get
            Return Me.tableETAT_RET
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As pointageDataSet = CType(MyBase.Clone,pointageDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("caisses")) Is Nothing) Then
                MyBase.Tables.Add(New caissesDataTable(ds.Tables("caisses")))
            End If
            If (Not (ds.Tables("dimension")) Is Nothing) Then
                MyBase.Tables.Add(New dimensionDataTable(ds.Tables("dimension")))
            End If
            If (Not (ds.Tables("libelle")) Is Nothing) Then
                MyBase.Tables.Add(New libelleDataTable(ds.Tables("libelle")))
            End If
            If (Not (ds.Tables("produits")) Is Nothing) Then
                MyBase.Tables.Add(New produitsDataTable(ds.Tables("produits")))
            End If
            If (Not (ds.Tables("ventes")) Is Nothing) Then
                MyBase.Tables.Add(New ventesDataTable(ds.Tables("ventes")))
            End If
            If (Not (ds.Tables("reference")) Is Nothing) Then
                MyBase.Tables.Add(New referenceDataTable(ds.Tables("reference")))
            End If
            If (Not (ds.Tables("taille")) Is Nothing) Then
                MyBase.Tables.Add(New tailleDataTable(ds.Tables("taille")))
            End If
            If (Not (ds.Tables("couleur")) Is Nothing) Then
                MyBase.Tables.Add(New couleurDataTable(ds.Tables("couleur")))
            End If
            If (Not (ds.Tables("ventescompletes")) Is Nothing) Then
                MyBase.Tables.Add(New ventescompletesDataTable(ds.Tables("ventescompletes")))
            End If
            If (Not (ds.Tables("produitscomplets")) Is Nothing) Then
                MyBase.Tables.Add(New produitscompletsDataTable(ds.Tables("produitscomplets")))
            End If
            If (Not (ds.Tables("journal")) Is Nothing) Then
                MyBase.Tables.Add(New journalDataTable(ds.Tables("journal")))
            End If
            If (Not (ds.Tables("caisses1")) Is Nothing) Then
                MyBase.Tables.Add(New caisses1DataTable(ds.Tables("caisses1")))
            End If
            If (Not (ds.Tables("parametres")) Is Nothing) Then
                MyBase.Tables.Add(New parametresDataTable(ds.Tables("parametres")))
            End If
            If (Not (ds.Tables("promotions")) Is Nothing) Then
                MyBase.Tables.Add(New promotionsDataTable(ds.Tables("promotions")))
            End If
            If (Not (ds.Tables("prix_vente")) Is Nothing) Then
                MyBase.Tables.Add(New prix_venteDataTable(ds.Tables("prix_vente")))
            End If
            If (Not (ds.Tables("promotions_exceptions")) Is Nothing) Then
                MyBase.Tables.Add(New promotions_exceptionsDataTable(ds.Tables("promotions_exceptions")))
            End If
            If (Not (ds.Tables("retour_entete")) Is Nothing) Then
                MyBase.Tables.Add(New retour_enteteDataTable(ds.Tables("retour_entete")))
            End If
            If (Not (ds.Tables("retour_inventaire_ligne")) Is Nothing) Then
                MyBase.Tables.Add(New retour_inventaire_ligneDataTable(ds.Tables("retour_inventaire_ligne")))
            End If
            If (Not (ds.Tables("retour")) Is Nothing) Then
                MyBase.Tables.Add(New retourDataTable(ds.Tables("retour")))
            End If
            If (Not (ds.Tables("print")) Is Nothing) Then
                MyBase.Tables.Add(New printDataTable(ds.Tables("print")))
            End If
            If (Not (ds.Tables("ETAT_RET")) Is Nothing) Then
                MyBase.Tables.Add(New ETAT_RETDataTable(ds.Tables("ETAT_RET")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablecaisses = CType(MyBase.Tables("caisses"),caissesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecaisses) Is Nothing) Then
                Me.tablecaisses.InitVars
            End If
        End If
        Me.tabledimension = CType(MyBase.Tables("dimension"),dimensionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledimension) Is Nothing) Then
                Me.tabledimension.InitVars
            End If
        End If
        Me.tablelibelle = CType(MyBase.Tables("libelle"),libelleDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelibelle) Is Nothing) Then
                Me.tablelibelle.InitVars
            End If
        End If
        Me.tableproduits = CType(MyBase.Tables("produits"),produitsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproduits) Is Nothing) Then
                Me.tableproduits.InitVars
            End If
        End If
        Me.tableventes = CType(MyBase.Tables("ventes"),ventesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableventes) Is Nothing) Then
                Me.tableventes.InitVars
            End If
        End If
        Me.tablereference = CType(MyBase.Tables("reference"),referenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablereference) Is Nothing) Then
                Me.tablereference.InitVars
            End If
        End If
        Me.tabletaille = CType(MyBase.Tables("taille"),tailleDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletaille) Is Nothing) Then
                Me.tabletaille.InitVars
            End If
        End If
        Me.tablecouleur = CType(MyBase.Tables("couleur"),couleurDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecouleur) Is Nothing) Then
                Me.tablecouleur.InitVars
            End If
        End If
        Me.tableventescompletes = CType(MyBase.Tables("ventescompletes"),ventescompletesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableventescompletes) Is Nothing) Then
                Me.tableventescompletes.InitVars
            End If
        End If
        Me.tableproduitscomplets = CType(MyBase.Tables("produitscomplets"),produitscompletsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproduitscomplets) Is Nothing) Then
                Me.tableproduitscomplets.InitVars
            End If
        End If
        Me.tablejournal = CType(MyBase.Tables("journal"),journalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablejournal) Is Nothing) Then
                Me.tablejournal.InitVars
            End If
        End If
        Me.tablecaisses1 = CType(MyBase.Tables("caisses1"),caisses1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecaisses1) Is Nothing) Then
                Me.tablecaisses1.InitVars
            End If
        End If
        Me.tableparametres = CType(MyBase.Tables("parametres"),parametresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableparametres) Is Nothing) Then
                Me.tableparametres.InitVars
            End If
        End If
        Me.tablepromotions = CType(MyBase.Tables("promotions"),promotionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepromotions) Is Nothing) Then
                Me.tablepromotions.InitVars
            End If
        End If
        Me.tableprix_vente = CType(MyBase.Tables("prix_vente"),prix_venteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprix_vente) Is Nothing) Then
                Me.tableprix_vente.InitVars
            End If
        End If
        Me.tablepromotions_exceptions = CType(MyBase.Tables("promotions_exceptions"),promotions_exceptionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepromotions_exceptions) Is Nothing) Then
                Me.tablepromotions_exceptions.InitVars
            End If
        End If
        Me.tableretour_entete = CType(MyBase.Tables("retour_entete"),retour_enteteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableretour_entete) Is Nothing) Then
                Me.tableretour_entete.InitVars
            End If
        End If
        Me.tableretour_inventaire_ligne = CType(MyBase.Tables("retour_inventaire_ligne"),retour_inventaire_ligneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableretour_inventaire_ligne) Is Nothing) Then
                Me.tableretour_inventaire_ligne.InitVars
            End If
        End If
        Me.tableretour = CType(MyBase.Tables("retour"),retourDataTable)
        If (initTable = true) Then
            If (Not (Me.tableretour) Is Nothing) Then
                Me.tableretour.InitVars
            End If
        End If
        Me.tableprint = CType(MyBase.Tables("print"),printDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprint) Is Nothing) Then
                Me.tableprint.InitVars
            End If
        End If
        Me.tableETAT_RET = CType(MyBase.Tables("ETAT_RET"),ETAT_RETDataTable)
        If (initTable = true) Then
            If (Not (Me.tableETAT_RET) Is Nothing) Then
                Me.tableETAT_RET.InitVars
            End If
        End If
    End Sub
    
End Class
