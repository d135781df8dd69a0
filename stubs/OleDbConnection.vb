' Stand-in for System.Data.OleDb.OleDbConnection: the OLE DB provider and its database engine are
' Windows-only, and Mono's class throws NotImplementedException. It only reads its connection string.
Namespace System.Data.OleDb
    Public Class OleDbConnection
        Public Property ConnectionString As String

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>The connection string's "Data Source" value.</summary>
        Public ReadOnly Property DataSource As String
            Get
                Return Valor("Data Source")
            End Get
        End Property

        ''' <summary>The connection string's "Initial Catalog" value, else "".</summary>
        Public ReadOnly Property Database As String
            Get
                Return Valor("Initial Catalog")
            End Get
        End Property

        Private Function Valor(clave As String) As String
            For Each parte As String In ConnectionString.Split(";"c)
                Dim i As Integer = parte.IndexOf("="c)
                If i > 0 AndAlso String.Equals(parte.Substring(0, i).Trim(), clave, StringComparison.OrdinalIgnoreCase) Then
                    Return parte.Substring(i + 1).Trim()
                End If
            Next
            Return ""
        End Function
    End Class
End Namespace
