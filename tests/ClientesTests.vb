''' <summary>
''' Drives the customer window Form2 through Form1's menu as a user would: it fills the four text
''' boxes, presses the buttons and scrolls, then reopens the window so the records are read back
''' from clientes.xml. Dispose deletes that file after each test, because xUnit disposes the class
''' after every test. Responder answers each message box that bad input raises, and its count proves
''' exactly one appeared.
''' </summary>
Public Class ClientesTests
    Implements IDisposable

    ''' <summary>
    ''' Each test leaves no data file behind.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.Delete(IO.Path.Combine(Application.StartupPath, "clientes.xml"))
    End Sub

    ''' <summary>
    ''' Opens Form2 as Aplicación > "Sistema de Consulta de Datos" does.
    ''' </summary>
    Private Function Abrir(ByVal Principal As Form1) As Form2
        Principal.MenuItem26.PerformClick()
        Return Abierta(Of Form2)()
    End Function

    ''' <summary>
    ''' Closes Datos with Cerrar and opens a new Form2, which reads the data file again.
    ''' </summary>
    Private Function Reabrir(ByVal Principal As Form1, ByVal Datos As Form2) As Form2
        ' Closing before reopening means the new window can show only what Datos left in the data
        ' file.
        Datos.Button6.PerformClick()
        Return Abrir(Principal)
    End Function

    ''' <summary>
    ''' Campos must hold at least four values, in the order code, name, address, phone. Fewer values
    ''' throw IndexOutOfRangeException.
    ''' </summary>
    Private Sub Escribir(ByVal Datos As Form2, ByVal ParamArray Campos As String())
        Datos.TextBox1.Text = Campos(0)
        Datos.TextBox2.Text = Campos(1)
        Datos.TextBox3.Text = Campos(2)
        Datos.TextBox4.Text = Campos(3)
    End Sub

    ''' <summary>
    ''' Joining with | keeps empty fields visible, so a record with only a code and a name reads
    ''' "1|Ana Pérez||".
    ''' </summary>
    Private Function Campos(ByVal Datos As Form2) As String
        Return String.Join("|", Datos.TextBox1.Text, Datos.TextBox2.Text, Datos.TextBox3.Text, Datos.TextBox4.Text)
    End Function

    Private Sub Desplazar(ByVal Datos As Form2, ByVal Posicion As Integer)
        ' Calls the protected OnScroll so that Form2's Scroll handlers run as if the thumb were
        ' dragged to Posicion, a record index counting from 0.
        Lanzar(Datos.HScrollBar1, "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbPosition, Posicion))
    End Sub

    <Fact>
    Public Sub GrabaRecorreActualizaYElimina()
        Using Principal As New Form1
            Principal.Show()
            Dim Datos As Form2 = Abrir(Principal)
            Escribir(Datos, "1", "Ana Pérez", "Calle Mayor 1", "910000001")
            Datos.Button2.PerformClick()
            Escribir(Datos, "2", "Luis Gómez", "Gran Vía 2", "910000002")
            Datos.Button2.PerformClick()
            Assert.Equal(1, Datos.HScrollBar1.Maximum)
            Desplazar(Datos, 0)
            Assert.Equal("1|Ana Pérez|Calle Mayor 1|910000001", Campos(Datos))
            Desplazar(Datos, 1)
            Assert.Equal("2|Luis Gómez|Gran Vía 2|910000002", Campos(Datos))
            Desplazar(Datos, 0)
            Datos.TextBox3.Text = "Calle Menor 3"
            Datos.Button3.PerformClick()
            Datos.TextBox2.Text = "Sin grabar"
            ' Button5 must bring back the stored record, which drops the unsaved name but keeps
            ' the address that Button3 saved.
            Datos.Button5.PerformClick()
            Assert.Equal("1|Ana Pérez|Calle Menor 3|910000001", Campos(Datos))
            Desplazar(Datos, 1)
            Datos.Button4.PerformClick()
            Dim Otra As Form2 = Reabrir(Principal, Datos)
            ' After record 2 is deleted and the window reopened, one record is left, with its
            ' updated address.
            Assert.Equal(0, Otra.HScrollBar1.Maximum)
            Assert.Equal("1|Ana Pérez|Calle Menor 3|910000001", Campos(Otra))
        End Using
    End Sub

    <Fact>
    Public Sub RechazaCodigoVacioRepetidoOInexistente()
        Using Principal As New Form1
            Principal.Show()
            Dim Datos As Form2 = Abrir(Principal)
            Escribir(Datos, "1", "Ana Pérez", "", "")
            Datos.Button2.PerformClick()
            Escribir(Datos, "", "Sin código", "", "")
            ' An empty code, a repeated code 1, and code 9 sent to update (Button3) and delete
            ' (Button4) must each raise exactly one message box and change nothing.
            Assert.Equal(1, Responder(DialogResult.OK, AddressOf Datos.Button2.PerformClick))
            Escribir(Datos, "1", "Repetido", "", "")
            Assert.Equal(1, Responder(DialogResult.OK, AddressOf Datos.Button2.PerformClick))
            Escribir(Datos, "9", "Nadie", "", "")
            Assert.Equal(1, Responder(DialogResult.OK, AddressOf Datos.Button3.PerformClick))
            Assert.Equal(1, Responder(DialogResult.OK, AddressOf Datos.Button4.PerformClick))
            Dim Otra As Form2 = Reabrir(Principal, Datos)
            Assert.Equal(0, Otra.HScrollBar1.Maximum)
            Assert.Equal("1|Ana Pérez||", Campos(Otra))
        End Using
    End Sub
End Class
