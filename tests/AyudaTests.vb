Public Class AyudaTests

    Private ReadOnly Chm As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "IHM.chm")

    ''' <summary>
    ''' The text of one page of IHM.chm, as chmls extracts it; empty when the file lacks the page.
    ''' </summary>
    Private Function Pagina(ByVal Nombre As String) As String
        Dim Salida As String = IO.Path.GetTempFileName()
        Dim Orden As New ProcessStartInfo("chmls", String.Format("extract ""{0}"" /{1} ""{2}""", Chm, Nombre, Salida)) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using Proceso As Process = Process.Start(Orden)
            Proceso.StandardOutput.ReadToEnd()
            Proceso.WaitForExit()
        End Using
        Pagina = IO.File.ReadAllText(Salida)
        IO.File.Delete(Salida)
    End Function

    ''' <summary>
    ''' Every help keyword set on Ventana and its controls names a page of IHM.chm and an anchor on it.
    ''' </summary>
    Private Sub Revisar(ByVal Ventana As Form, ByVal Ayuda As HelpProvider)
        Assert.Equal("IHM.chm", Ayuda.HelpNamespace)
        Assert.Equal(Ventana.Name & ".htm", Ayuda.GetHelpKeyword(Ventana))
        For Each Control As Control In Ventana.Controls.Cast(Of Control)().Concat({Ventana})
            Dim Palabra As String = Ayuda.GetHelpKeyword(Control)
            If Palabra Is Nothing Then Continue For
            Dim Partes As String() = Palabra.Split("#"c)
            Dim Texto As String = Pagina(Partes(0))
            Assert.Contains("<html>", Texto)
            If Partes.Length > 1 Then Assert.Contains("name=""" & Partes(1) & """", Texto)
        Next
        Ventana.Dispose()
    End Sub

    <Fact>
    Public Sub CadaPalabraDeAyudaEstaEnIhmChm()
        Dim Principal As New Form1, Datos As New Form2, Lista As New Form3
        Revisar(Principal, Principal.CNetHelpProvider)
        Revisar(Datos, Datos.CNetHelpProvider)
        Revisar(Lista, Lista.CNetHelpProvider)
    End Sub
End Class
