''' <summary>
''' Opens Form3 and Form2 from Form1's menus and checks what each one reacts to: list and tree
''' selections on Form3, and Enter-key focus moves and clearing on Form2.
''' </summary>
Public Class VentanasTests

    <Fact>
    Public Sub ArchivoAbreListaYArbol()
        ' There is one message per list item, in order, so item i must set lblelegido to
        ' Mensajes(i). The second message keeps its leading space.
        Dim Mensajes As String() = {"Usted elegió Abrir", " Usted ha elegido el CD-ROM", "Usted elegió el Disco C:", "Usted elegió Guardar", "Usted elegió Hora", "Usted ha elegido el icono Mi PC"}
        Using Principal As New Form1
            Principal.Show()
            Principal.MenuItem3.PerformClick()
            Dim Lista As Form3 = Abierta(Of Form3)()
            For i As Integer = 0 To Mensajes.Length - 1
                ' Clearing first makes each pass select a single item.
                Lista.ListView1.SelectedItems.Clear()
                Lista.ListView1.Items(i).Selected = True
                Assert.Equal(Mensajes(i), Lista.lblelegido.Text)
            Next
            Lista.TreeView1.SelectedNode = Lista.TreeView1.Nodes(1).Nodes(0)
            Assert.Equal("CD-ROM", Lista.lblseleccion.Text)
            Lista.Button1.PerformClick()
            Assert.True(Lista.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub AplicacionAbreDatosDeClientes()
        Using Principal As New Form1
            Principal.Show()
            Principal.MenuItem26.PerformClick()
            Dim Datos As Form2 = Abierta(Of Form2)()
            Datos.TextBox1.Focus()
            For Each Campo As Control In {Datos.TextBox1, Datos.TextBox2, Datos.TextBox3, Datos.TextBox4}
                Assert.True(Esperar(Function() Datos.ActiveControl Is Campo))
                ' Enter in each field must move focus to the next field, and from the fourth field
                ' to Button2. Esperar lets the focus change pass through the message loop before
                ' it is checked.
                Lanzar(Campo, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
            Next
            Assert.True(Esperar(Function() Datos.ActiveControl Is Datos.Button2))
            For Each Campo As TextBox In {Datos.TextBox1, Datos.TextBox2, Datos.TextBox3, Datos.TextBox4}
                Campo.Text = "x"
            Next
            Datos.Button1.PerformClick()
            Assert.Equal("", Datos.TextBox1.Text & Datos.TextBox2.Text & Datos.TextBox3.Text & Datos.TextBox4.Text)
            Datos.Button6.PerformClick()
            Assert.True(Datos.IsDisposed)
        End Using
    End Sub
End Class
