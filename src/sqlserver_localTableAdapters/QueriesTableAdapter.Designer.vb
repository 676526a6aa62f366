Namespace sqlserver_localTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("component"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class QueriesTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(5) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = New Global.System.Data.SqlClient.SqlConnection(Global.System.Configuration.ConfigurationManager.ConnectionStrings("BPOConnectionString").ConnectionString)
            Me._commandCollection(0).CommandText = "SELECT MAX(ID) FROM tblSrvCallLog"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = New Global.System.Data.SqlClient.SqlConnection(Global.System.Configuration.ConfigurationManager.ConnectionStrings("BPOConnectionString").ConnectionString)
            Me._commandCollection(1).CommandText = "SELECT MAX(EndTime) FROM tblSrvCallLog WHERE CompID = @CompID"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompID", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "CompID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = New Global.System.Data.SqlClient.SqlConnection(Global.System.Configuration.ConfigurationManager.ConnectionStrings("BPOConnectionString").ConnectionString)
            Me._commandCollection(2).CommandText = "SELECT TOP 1 DepartmentId FROM tblGSUserSetup WHERE CompID = 'ZENBEVIA' AND Name LIKE @FirstName + '%'"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FirstName", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = New Global.System.Data.SqlClient.SqlConnection(Global.System.Configuration.ConfigurationManager.ConnectionStrings("AC30ConnectionString").ConnectionString)
            Me._commandCollection(3).CommandText = "SET @TaskId = (SELECT TOP 1 t.TaskId FROM TblZenbeviaTask t INNER JOIN TblZenbeviaTaskRequest r ON r.TaskId = t.TaskRequestId WHERE r.CompId = @CompId AND t.Title = 'Customer Serv - Included' ORDER BY t.TaskId DESC)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompId", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "CompId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaskId", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Output, 0, 0, "TaskId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = New Global.System.Data.SqlClient.SqlConnection(Global.System.Configuration.ConfigurationManager.ConnectionStrings("AC30ConnectionString").ConnectionString)
            Me._commandCollection(4).CommandText = "SELECT ISNULL(MAX(CAST(TaskId AS int)), 0) + 1 FROM TblZenbeviaTaskRequest"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = New Global.System.Data.SqlClient.SqlConnection(Global.System.Configuration.ConfigurationManager.ConnectionStrings("AC30ConnectionString").ConnectionString)
            Me._commandCollection(5).CommandText = "SELECT ISNULL(MAX(CAST(TaskId AS int)), 0) + 1 FROM TblZenbeviaTask"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
        End Sub

        Public Overloads Overridable Function getMaxID() As Global.System.Nullable(Of Long)
            Dim returnValue As Object = ExecuteScalar(Me.CommandCollection(0))
            If (returnValue Is Nothing) Then
                Return New Global.System.Nullable(Of Long)()
            End If
            Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
        End Function

        Public Overloads Overridable Function getEndTimeByCompID(ByVal CompID As String) As Global.System.Nullable(Of Date)
            Me.CommandCollection(1).Parameters(0).Value = CType(CompID,String)
            Dim returnValue As Object = ExecuteScalar(Me.CommandCollection(1))
            If (returnValue Is Nothing) Then
                Return New Global.System.Nullable(Of Date)()
            End If
            Return New Global.System.Nullable(Of Date)(CType(returnValue,Date))
        End Function

        Public Overloads Overridable Function getDepartmentID(ByVal FirstName As String) As Global.System.Nullable(Of Integer)
            Me.CommandCollection(2).Parameters(0).Value = CType(FirstName,String)
            Dim returnValue As Object = ExecuteScalar(Me.CommandCollection(2))
            If (returnValue Is Nothing) Then
                Return New Global.System.Nullable(Of Integer)()
            End If
            Return New Global.System.Nullable(Of Integer)(CType(returnValue,Integer))
        End Function

        Public Overloads Overridable Function ServIncludeTaskIs(ByVal CompId As String, ByRef TaskId As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(CompId,String)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((command.Parameters(1).Value Is Nothing)  _
                        OrElse (command.Parameters(1).Value.GetType Is GetType(Global.System.DBNull))) Then
                TaskId = Nothing
            Else
                TaskId = CType(command.Parameters(1).Value,String)
            End If
            Return returnValue
        End Function

        Public Overloads Overridable Function getNextTaskID() As Global.System.Nullable(Of Integer)
            Dim returnValue As Object = ExecuteScalar(Me.CommandCollection(4))
            If (returnValue Is Nothing) Then
                Return New Global.System.Nullable(Of Integer)()
            End If
            Return New Global.System.Nullable(Of Integer)(CType(returnValue,Integer))
        End Function

        Public Overloads Overridable Function qryWebZENBEVIATaskGetNextIdTask() As Global.System.Nullable(Of Integer)
            Dim returnValue As Object = ExecuteScalar(Me.CommandCollection(5))
            If (returnValue Is Nothing) Then
                Return New Global.System.Nullable(Of Integer)()
            End If
            Return New Global.System.Nullable(Of Integer)(CType(returnValue,Integer))
        End Function

        Friend Shared Function ExecuteScalar(ByVal command As Global.System.Data.SqlClient.SqlCommand) As Object
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            End If
            Return returnValue
        End Function
    End Class

End Namespace
