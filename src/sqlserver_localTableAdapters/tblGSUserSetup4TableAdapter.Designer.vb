Namespace sqlserver_localTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class tblGSUserSetup4TableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblGSUserSetup4"
            tableMapping.ColumnMappings.Add("name", "name")
            tableMapping.ColumnMappings.Add("user", "user")
            tableMapping.ColumnMappings.Add("email", "email")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.System.Configuration.ConfigurationManager.ConnectionStrings("BPOConnectionString").ConnectionString
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(4) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Name AS name, [User] AS [user], Email AS email FROM tblGSUserSetup WHERE CompID = 'ZENBEVIA' AND AC30GUID IS NOT NULL ORDER BY Name"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT Name FROM tblGSUserSetup WHERE [User] = @User"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@User", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "User", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT Email FROM tblGSUserSetup WHERE Name = @Name AND CompID = 'ZENBEVIA'"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Name", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT [User] FROM tblGSUserSetup WHERE Name = @Name"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Name", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT AC30GUID FROM tblGSUserSetup WHERE [User] = @User"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@User", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "User", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        Public Overloads Overridable Function GetData() As sqlserver_local.tblGSUserSetup4DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As sqlserver_local.tblGSUserSetup4DataTable = New sqlserver_local.tblGSUserSetup4DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        Public Overloads Overridable Function GetFullName(ByVal User As String) As String
            Me.CommandCollection(1).Parameters(0).Value = CType(User,String)
            Return CType(QueriesTableAdapter.ExecuteScalar(Me.CommandCollection(1)),String)
        End Function

        Public Overloads Overridable Function ZENBEVIAEmailFromNameIs(ByVal Name As String) As String
            Me.CommandCollection(2).Parameters(0).Value = CType(Name,String)
            Return CType(QueriesTableAdapter.ExecuteScalar(Me.CommandCollection(2)),String)
        End Function

        Public Overloads Overridable Function getAc20UserFromName(ByVal Name As String) As String
            Me.CommandCollection(3).Parameters(0).Value = CType(Name,String)
            Return CType(QueriesTableAdapter.ExecuteScalar(Me.CommandCollection(3)),String)
        End Function

        Public Overloads Overridable Function getAC30GUIFromAC20user(ByVal User As String) As Global.System.Nullable(Of Global.System.Guid)
            If (User Is Nothing) Then
                Me.CommandCollection(4).Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.CommandCollection(4).Parameters(0).Value = CType(User,String)
            End If
            Dim returnValue As Object = QueriesTableAdapter.ExecuteScalar(Me.CommandCollection(4))
            If (returnValue Is Nothing) Then
                Return New Global.System.Nullable(Of Global.System.Guid)()
            End If
            Return New Global.System.Nullable(Of Global.System.Guid)(CType(returnValue,Global.System.Guid))
        End Function
    End Class

End Namespace
