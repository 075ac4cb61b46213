Imports System.Data.SqlClient
''' <summary>
''' Base of the hand-written table adapters (ContentTableAdapters.FilesTableAdapter and the
''' VALVITIX comment and contact adapters). Like the generated adapters it reads the
''' GARREBEXConnectionString, builds its commands once, sends Nothing as DBNull and opens the
''' connection only for the call when it was closed.
''' </summary>
Public MustInherit Class SqlTableAdapter
    Inherits System.ComponentModel.Component

    Private _adapter As SqlDataAdapter
    Private _connection As SqlConnection
    Private _commandCollection() As SqlCommand

    Protected Friend ReadOnly Property Adapter() As SqlDataAdapter
        Get
            If _adapter Is Nothing Then _adapter = New SqlDataAdapter()
            Return _adapter
        End Get
    End Property

    Friend ReadOnly Property Connection() As SqlConnection
        Get
            If _connection Is Nothing Then
                _connection = New SqlConnection(ConfigurationManager.ConnectionStrings("GARREBEXConnectionString").ConnectionString)
            End If
            Return _connection
        End Get
    End Property

    Protected ReadOnly Property CommandCollection() As SqlCommand()
        Get
            If _commandCollection Is Nothing Then
                _commandCollection = CreateCommands()
                For Each command As SqlCommand In _commandCollection
                    command.Connection = Connection
                Next
            End If
            Return _commandCollection
        End Get
    End Property

    ''' <summary>The adapter's queries, in the order its methods index them.</summary>
    Protected MustOverride Function CreateCommands() As SqlCommand()

    Protected Shared Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As SqlParameter) As SqlCommand
        Dim command As New SqlCommand(commandText)
        command.Parameters.AddRange(parameters)
        Return command
    End Function

    Private Shared Sub SetParameterValues(ByVal command As SqlCommand, ByVal values() As Object)
        For i As Integer = 0 To values.Length - 1
            command.Parameters(i).Value = If(values(i) Is Nothing, DBNull.Value, values(i))
        Next
    End Sub

    ''' <summary>Fills a new table of type T from the select command at index.</summary>
    Protected Function GetData(Of T As {DataTable, New})(ByVal index As Integer, ByVal ParamArray values() As Object) As T
        Adapter.SelectCommand = CommandCollection(index)
        SetParameterValues(Adapter.SelectCommand, values)
        Dim dataTable As New T()
        Adapter.Fill(dataTable)
        Return dataTable
    End Function

    ''' <summary>Runs the command at index: ExecuteScalar's value when scalar is True, else the number of rows changed.</summary>
    Protected Function ExecuteCommand(ByVal index As Integer, ByVal scalar As Boolean, ByVal ParamArray values() As Object) As Object
        Dim command As SqlCommand = CommandCollection(index)
        SetParameterValues(command, values)
        Dim previousConnectionState As ConnectionState = command.Connection.State
        If (command.Connection.State And ConnectionState.Open) <> ConnectionState.Open Then
            command.Connection.Open()
        End If
        Try
            If scalar Then Return command.ExecuteScalar
            Return command.ExecuteNonQuery
        Finally
            If previousConnectionState = ConnectionState.Closed Then command.Connection.Close()
        End Try
    End Function
End Class
