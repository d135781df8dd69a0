' Opens the About screen as the main program does:
'   Ejemplo.exe <cadena de conexión OLE DB> <disco> <carpeta> <programa>   through frmPrincipal.Instance
'   Ejemplo.exe <disco> <carpeta> <programa>                              through New frmPrincipal (A.pz)
Imports System.Data.OleDb
Imports AcercaDe

Module Programa
    Sub Main(args As String())
        Dim f As frmPrincipal
        If args.Length = 4 Then
            f = frmPrincipal.Instance(New OleDbConnection(args(0)), args(1), args(2), args(3))
        ElseIf args.Length = 3 Then
            A.pz.NombreDisco = args(0)
            A.pz.NombreProc = args(1)
            A.pz.NombreProcAzure = args(2)
            f = New frmPrincipal()
        Else
            Console.Error.WriteLine("Uso: Ejemplo <conexión> <disco> <carpeta> <programa> | Ejemplo <disco> <carpeta> <programa>")
            Environment.Exit(2)
            Return
        End If
        Dim resultado As DialogResult = f.ShowDialog()
        Console.WriteLine("DialogResult: " & resultado.ToString())
        Console.WriteLine("HaRegistrado: " & f.HaRegistrado.ToString())
    End Sub
End Module
