' Stand-in for the main program's A: its colour constants and the parameters it starts with
' (pz, set by the main program, here the example).
Namespace A
    Public Class Cte
        ' The QR's background (a light colour) and foreground (a dark one).
        Public Const ColorJALLEVAN_R As Integer = 255
        Public Const ColorJALLEVAN_G As Integer = 255
        Public Const ColorJALLEVAN_B As Integer = 255
        Public Const ColorJALLEVAN_A As Integer = 255
        Public Const ColorLetras_R As Integer = 0
        Public Const ColorLetras_G As Integer = 0
        Public Const ColorLetras_B As Integer = 0
        Public Const ColorLetras_A As Integer = 255
    End Class

    Public Class pz
        Public Shared NombreDisco As String
        Public Shared NombreProc As String
        Public Shared NombreProcAzure As String
    End Class
End Namespace
