' Stand-in for the skin engine Sunisoft.IrisSkin.SkinEngine, a commercial Windows-only library
' that paints the program's windows through Windows itself. It is compiled in off Windows only.
' It paints nothing: it keeps the skin file and serial number it is given, so that the program's
' skin choices run.
Namespace Global.Sunisoft.IrisSkin

    Public Class SkinEngine

        Public Sub New(ByVal component As System.ComponentModel.Component)
        End Sub

        Public Property SerialNumber As String

        Public Property SkinFile As String

    End Class

End Namespace
