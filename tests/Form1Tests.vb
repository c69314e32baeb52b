''' <summary>
''' Checks Form1's own behaviour: the status bar clock, the two exit items that ask before closing,
''' the help items that open the acerca and acercayuda windows, and the item that starts Word
''' without throwing.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub ElRelojEscribeFechaYHora()
        Using Principal As New Form1
            Principal.Show()
            ' The clock fills the panel later, so the message loop is pumped until text appears.
            ' That text must then parse as a date within the last minute.
            Assert.True(Esperar(Function() Principal.StatusBarPanel3.Text <> ""))
            Assert.InRange(CDate(Principal.StatusBarPanel3.Text), Now.AddMinutes(-1), Now)
        End Using
    End Sub

    <Fact>
    Public Sub SalirPreguntaAntesDeCerrar()
        For Each Salir As Func(Of Form1, MenuItem) In {Function(f As Form1) f.MenuItem7, Function(f As Form1) f.MenuItem31}
            Using Principal As New Form1
                Principal.Show()
                ' Answering No must leave the window open, and answering Yes must close and
                ' dispose it.
                Assert.Equal(1, Responder(DialogResult.No, AddressOf Salir(Principal).PerformClick))
                Assert.True(Principal.Visible)
                Assert.Equal(1, Responder(DialogResult.Yes, AddressOf Salir(Principal).PerformClick))
                Assert.True(Principal.IsDisposed)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub AyudaAbreContenidoYAcercaDe()
        Using Principal As New Form1
            Principal.Show()
            Principal.MenuItem16.PerformClick()
            Dim Contenido As acerca = Abierta(Of acerca)()
            Principal.MenuItem20.PerformClick()
            Dim AcercaDe As acercayuda = Abierta(Of acercayuda)()
            Assert.True(Contenido.Visible And AcercaDe.Visible)
            Contenido.Button1.PerformClick()
            AcercaDe.Button1.PerformClick()
            Assert.True(Contenido.IsDisposed And AcercaDe.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub ArchivoMsWordArrancaWord()
        Using Principal As New Form1
            Principal.Show()
            Assert.Null(Record.Exception(AddressOf Principal.MenuItem23.PerformClick))
        End Using
    End Sub
End Class
