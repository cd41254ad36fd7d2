' Stand-in for the Jet OLE DB provider (System.Data.OleDb), compiled in where the OS is not
' Windows: Mono's System.Data.OleDb throws NotImplementedException, and the Jet provider runs only
' on Windows. It holds only what the forms' designer files call. Fill reads the database's tables
' from db_solusi.xml, a DataSet XML document that stands beside db_solusi.mdb in its place.
Imports System.Data.Common
Imports System.IO
Imports System.Text.RegularExpressions

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer]
        VarWChar
        LongVarWChar
    End Enum

    Public Class OleDbConnection
        Public Property ConnectionString As String
    End Class

    ''' <summary>
    ''' A parameter of the adapter's insert, update and delete commands. The stand-in only fills,
    ''' so nothing reads them.
    ''' </summary>
    Public Class OleDbParameter
        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal sourceColumn As String)
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal value As Object)
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New List(Of OleDbParameter)
    End Class

    Public Class OleDbDataAdapter
        Inherits DataAdapter

        Public Property SelectCommand As OleDbCommand
        Public Property InsertCommand As OleDbCommand
        Public Property UpdateCommand As OleDbCommand
        Public Property DeleteCommand As OleDbCommand

        ''' <summary>
        ''' Loads the table that the SELECT names into dataSet through the adapter's table mapping,
        ''' adding the columns that dataSet lacks.
        ''' </summary>
        Public Overrides Function Fill(ByVal dataSet As DataSet) As Integer
            Dim builder As New DbConnectionStringBuilder()
            builder.ConnectionString = SelectCommand.Connection.ConnectionString
            Dim source As String = builder("Data Source").ToString().Replace("|DataDirectory|", AppDomain.CurrentDomain.BaseDirectory)
            Dim database As New DataSet()
            database.ReadXml(Path.ChangeExtension(source.Replace("\"c, Path.DirectorySeparatorChar), ".xml"))
            Dim tableName As String = Regex.Match(SelectCommand.CommandText, "FROM\s+(\w+)", RegexOptions.IgnoreCase).Groups(1).Value
            Using reader As DataTableReader = database.Tables(tableName).CreateDataReader()
                Return Fill(dataSet, "Table", reader, 0, 0)
            End Using
        End Function
    End Class
End Namespace
