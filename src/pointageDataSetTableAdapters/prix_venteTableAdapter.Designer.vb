Namespace pointageDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class prix_venteTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "prix_vente"
            tableMapping.ColumnMappings.Add("code_tarif", "code_tarif")
            tableMapping.ColumnMappings.Add("code_evenement_promo", "code_evenement_promo")
            tableMapping.ColumnMappings.Add("reference_produit", "reference_produit")
            tableMapping.ColumnMappings.Add("code_sku", "code_sku")
            tableMapping.ColumnMappings.Add("cab", "cab")
            tableMapping.ColumnMappings.Add("code_magasin", "code_magasin")
            tableMapping.ColumnMappings.Add("prix_vente", "prix_vente")
            tableMapping.ColumnMappings.Add("datecreation", "datecreation")
            tableMapping.ColumnMappings.Add("datemodification", "datemodification")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [prix_vente] WHERE (([code_tarif] = @Original_code_tarif) AND ([code_"& _ 
                "evenement_promo] = @Original_code_evenement_promo) AND ([reference_produit] = @Or"& _ 
                "iginal_reference_produit) AND ([code_sku] = @Original_code_sku) AND ([cab] = @Or"& _ 
                "iginal_cab) AND ([code_magasin] = @Original_code_magasin) AND ((@IsNull_prix_ven"& _ 
                "te = 1 AND [prix_vente] IS NULL) OR ([prix_vente] = @Original_prix_vente)) AND ("& _ 
                "(@IsNull_datecreation = 1 AND [datecreation] IS NULL) OR ([datecreation] = @Orig"& _ 
                "inal_datecreation)) AND ((@IsNull_datemodification = 1 AND [datemodification] IS "& _ 
                "NULL) OR ([datemodification] = @Original_datemodification)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_code_tarif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "code_tarif", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_code_evenement_promo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "code_evenement_promo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_reference_produit", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "reference_produit", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_code_sku", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "code_sku", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_cab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_code_magasin", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "code_magasin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_prix_vente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "prix_vente", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_prix_vente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "prix_vente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_datecreation", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "datecreation", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_datecreation", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "datecreation", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_datemodification", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "datemodification", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_datemodification", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "datemodification", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [prix_vente] ([code_tarif], [code_evenement_promo], [reference_produit"& _ 
                "], [code_sku], [cab], [code_magasin], [prix_vente], [datecreation], [datemodifica"& _ 
                "tion]) VALUES (@code_tarif, @code_evenement_promo, @reference_produit, @code_sku"& _ 
                ", @cab, @code_magasin, @prix_vente, @datecreation, @datemodification);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT code_tarif, code_evenement_promo, reference_produit, code_sku, cab, code_"& _ 
                "magasin, prix_vente, datecreation, datemodification FROM prix_vente WHERE (cab ="& _ 
                " @cab) AND (code_evenement_promo = @code_evenement_promo) AND (code_magasin = @co"& _ 
                "de_magasin) AND (code_tarif = @code_tarif) AND (reference_produit = @reference_pr"& _ 
                "oduit)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@code_tarif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "code_tarif", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@code_evenement_promo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "code_evenement_promo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@reference_produit", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "reference_produit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@code_sku", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "code_sku", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@code_magasin", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "code_magasin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@prix_vente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "prix_vente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@datecreation", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "datecreation", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@datemodification", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "datemodification", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [prix_vente] SET [code_tarif] = @code_tarif, [code_evenement_promo] = @cod"& _ 
                "e_evenement_promo, [reference_produit] = @reference_produit, [code_sku] = @code_"& _ 
                "sku, [cab] = @cab, [code_magasin] = @code_magasin, [prix_vente] = @prix_vente, [d"& _ 
                "atecreation] = @datecreation, [datemodification] = @datemodification WHERE (([cod"& _ 
                "e_tarif] = @Original_code_tarif) AND ([code_evenement_promo] = @Original_code_ev"& _ 
                "enement_promo) AND ([reference_produit] = @Original_reference_produit) AND ([cod"& _ 
                "e_sku] = @Original_code_sku) AND ([cab] = @Original_cab) AND ([code_magasin] = @"& _ 
                "Original_code_magasin) AND ((@IsNull_prix_vente = 1 AND [prix_vente] IS NULL) OR "& _ 
                "([prix_vente] = @Original_prix_vente)) AND ((@IsNull_datecreation = 1 AND [datecr"& _ 
                "eation] IS NULL) OR ([datecreation] = @Original_datecreation)) AND ((@IsNull_date"& _ 
                "modification = 1 AND [datemodification] IS NULL) OR ([datemodification] = @Origi"& _ 
                "nal_datemodification)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT code_tarif, code_evenement_promo, refe"& _ 
                "rence_produit, code_sku, cab, code_magasin, prix_vente, datecreation, datemodific"& _ 
                "ation FROM prix_vente WHERE (cab = @cab) AND (code_evenement_promo = @code_even"& _ 
                "ement_promo) AND (code_magasin = @code_magasin) AND (code_tarif = @code_tarif) AN"& _ 
                "D (reference_produit = @reference_produit)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@code_tarif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "code_tarif", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@code_evenement_promo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "code_evenement_promo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@reference_produit", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "reference_produit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@code_sku", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "code_sku", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@code_magasin", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "code_magasin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@prix_vente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "prix_vente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@datecreation", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "datecreation", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@datemodification", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "datemodification", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_code_tarif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "code_tarif", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_code_evenement_promo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "code_evenement_promo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_reference_produit", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "reference_produit", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_code_sku", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "code_sku", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_cab", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cab", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_code_magasin", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "code_magasin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_prix_vente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "prix_vente", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_prix_vente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "prix_vente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_datecreation", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "datecreation", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_datecreation", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "datecreation", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_datemodification", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "datemodification", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_datemodification", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "datemodification", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.pointageConnectionString2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT  prix_vente.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     prix_vente"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     code_tarif, code_evenement_promo, reference_produit, code_sku, cab"& _ 
                ", code_magasin, prix_vente, datecreation, datemodification"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         pri"& _ 
                "x_vente"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (code_evenement_promo = @codeevenementpromo) AND (cod"& _ 
                "e_magasin = @codemagasin)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@codeevenementpromo", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "code_evenement_promo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@codemagasin", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "code_magasin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT     code_tarif, code_evenement_promo, reference_produit, code_sku, cab"& _ 
                ", code_magasin, prix_vente, datecreation, datemodification"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         pri"& _ 
                "x_vente"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (code_tarif = @tarif) AND (code_evenement_promo = @evn"& _ 
                "t) AND (reference_produit = @ref)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tarif", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "code_tarif", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@evnt", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "code_evenement_promo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ref", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "reference_produit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT     code_tarif, code_evenement_promo, reference_produit, code_sku, cab"& _ 
                ", code_magasin, prix_vente, datecreation, datemodification"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         pri"& _ 
                "x_vente"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (cab = @cab) AND (reference_produit = @ref_produit)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cab", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "cab", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ref_produit", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "reference_produit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As pointageDataSet.prix_venteDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As pointageDataSet.prix_venteDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As pointageDataSet.prix_venteDataTable = New pointageDataSet.prix_venteDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As pointageDataSet.prix_venteDataTable, ByVal codeevenementpromo As String, ByVal codemagasin As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (codeevenementpromo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("codeevenementpromo")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(codeevenementpromo,String)
            End If
            If (codemagasin Is Nothing) Then
                Throw New Global.System.ArgumentNullException("codemagasin")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(codemagasin,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy(ByVal codeevenementpromo As String, ByVal codemagasin As String) As pointageDataSet.prix_venteDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (codeevenementpromo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("codeevenementpromo")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(codeevenementpromo,String)
            End If
            If (codemagasin Is Nothing) Then
                Throw New Global.System.ArgumentNullException("codemagasin")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(codemagasin,String)
            End If
            Dim dataTable As pointageDataSet.prix_venteDataTable = New pointageDataSet.prix_venteDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy_exception(ByVal dataTable As pointageDataSet.prix_venteDataTable, ByVal tarif As String, ByVal evnt As String, ByVal ref As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (tarif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tarif")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(tarif,String)
            End If
            If (evnt Is Nothing) Then
                Throw New Global.System.ArgumentNullException("evnt")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(evnt,String)
            End If
            If (ref Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ref")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(ref,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy_exception(ByVal tarif As String, ByVal evnt As String, ByVal ref As String) As pointageDataSet.prix_venteDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (tarif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tarif")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(tarif,String)
            End If
            If (evnt Is Nothing) Then
                Throw New Global.System.ArgumentNullException("evnt")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(evnt,String)
            End If
            If (ref Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ref")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(ref,String)
            End If
            Dim dataTable As pointageDataSet.prix_venteDataTable = New pointageDataSet.prix_venteDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCAB(ByVal dataTable As pointageDataSet.prix_venteDataTable, ByVal cab As String, ByVal ref_produit As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (cab Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cab")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(cab,String)
            End If
            If (ref_produit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ref_produit")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(ref_produit,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByCAB(ByVal cab As String, ByVal ref_produit As String) As pointageDataSet.prix_venteDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (cab Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cab")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(cab,String)
            End If
            If (ref_produit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ref_produit")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(ref_produit,String)
            End If
            Dim dataTable As pointageDataSet.prix_venteDataTable = New pointageDataSet.prix_venteDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As pointageDataSet.prix_venteDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As pointageDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "prix_vente")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_code_tarif As String, ByVal Original_code_evenement_promo As String, ByVal Original_reference_produit As String, ByVal Original_code_sku As String, ByVal Original_cab As String, ByVal Original_code_magasin As String, ByVal Original_prix_vente As String, ByVal Original_datecreation As Global.System.Nullable(Of Date), ByVal Original_datemodification As Global.System.Nullable(Of Date)) As Integer
            If (Original_code_tarif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_code_tarif")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_code_tarif,String)
            End If
            If (Original_code_evenement_promo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_code_evenement_promo")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_code_evenement_promo,String)
            End If
            If (Original_reference_produit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_reference_produit")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_reference_produit,String)
            End If
            If (Original_code_sku Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_code_sku")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_code_sku,String)
            End If
            If (Original_cab Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cab")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_cab,String)
            End If
            If (Original_code_magasin Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_code_magasin")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_code_magasin,String)
            End If
            If (Original_prix_vente Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_prix_vente,String)
            End If
            If (Original_datecreation.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_datecreation.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Original_datemodification.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_datemodification.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal code_tarif As String, ByVal code_evenement_promo As String, ByVal reference_produit As String, ByVal code_sku As String, ByVal cab As String, ByVal code_magasin As String, ByVal prix_vente As String, ByVal datecreation As Global.System.Nullable(Of Date), ByVal datemodification As Global.System.Nullable(Of Date)) As Integer
            If (code_tarif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("code_tarif")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(code_tarif,String)
            End If
            If (code_evenement_promo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("code_evenement_promo")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(code_evenement_promo,String)
            End If
            If (reference_produit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("reference_produit")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(reference_produit,String)
            End If
            If (code_sku Is Nothing) Then
                Throw New Global.System.ArgumentNullException("code_sku")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(code_sku,String)
            End If
            If (cab Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cab")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(cab,String)
            End If
            If (code_magasin Is Nothing) Then
                Throw New Global.System.ArgumentNullException("code_magasin")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(code_magasin,String)
            End If
            If (prix_vente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(prix_vente,String)
            End If
            If (datecreation.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(datecreation.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (datemodification.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(datemodification.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal code_tarif As String, ByVal code_evenement_promo As String, ByVal reference_produit As String, ByVal code_sku As String, ByVal cab As String, ByVal code_magasin As String, ByVal prix_vente As String, ByVal datecreation As Global.System.Nullable(Of Date), ByVal datemodification As Global.System.Nullable(Of Date), ByVal Original_code_tarif As String, ByVal Original_code_evenement_promo As String, ByVal Original_reference_produit As String, ByVal Original_code_sku As String, ByVal Original_cab As String, ByVal Original_code_magasin As String, ByVal Original_prix_vente As String, ByVal Original_datecreation As Global.System.Nullable(Of Date), ByVal Original_datemodification As Global.System.Nullable(Of Date)) As Integer
            If (code_tarif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("code_tarif")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(code_tarif,String)
            End If
            If (code_evenement_promo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("code_evenement_promo")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(code_evenement_promo,String)
            End If
            If (reference_produit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("reference_produit")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(reference_produit,String)
            End If
            If (code_sku Is Nothing) Then
                Throw New Global.System.ArgumentNullException("code_sku")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(code_sku,String)
            End If
            If (cab Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cab")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(cab,String)
            End If
            If (code_magasin Is Nothing) Then
                Throw New Global.System.ArgumentNullException("code_magasin")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(code_magasin,String)
            End If
            If (prix_vente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(prix_vente,String)
            End If
            If (datecreation.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(datecreation.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (datemodification.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(datemodification.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_code_tarif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_code_tarif")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_code_tarif,String)
            End If
            If (Original_code_evenement_promo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_code_evenement_promo")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_code_evenement_promo,String)
            End If
            If (Original_reference_produit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_reference_produit")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_reference_produit,String)
            End If
            If (Original_code_sku Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_code_sku")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_code_sku,String)
            End If
            If (Original_cab Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cab")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_cab,String)
            End If
            If (Original_code_magasin Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_code_magasin")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_code_magasin,String)
            End If
            If (Original_prix_vente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_prix_vente,String)
            End If
            If (Original_datecreation.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_datecreation.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_datemodification.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_datemodification.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal code_sku As String, ByVal prix_vente As String, ByVal datecreation As Global.System.Nullable(Of Date), ByVal datemodification As Global.System.Nullable(Of Date), ByVal Original_code_tarif As String, ByVal Original_code_evenement_promo As String, ByVal Original_reference_produit As String, ByVal Original_code_sku As String, ByVal Original_cab As String, ByVal Original_code_magasin As String, ByVal Original_prix_vente As String, ByVal Original_datecreation As Global.System.Nullable(Of Date), ByVal Original_datemodification As Global.System.Nullable(Of Date)) As Integer
            Return Me.Update(Original_code_tarif, Original_code_evenement_promo, Original_reference_produit, code_sku, Original_cab, Original_code_magasin, prix_vente, datecreation, datemodification, Original_code_tarif, Original_code_evenement_promo, Original_reference_produit, Original_code_sku, Original_cab, Original_code_magasin, Original_prix_vente, Original_datecreation, Original_datemodification)
        End Function
    End Class
    
End Namespace
