''' <summary>
''' Customer data screen. The four fields run in the order code, name and surname, address, phone,
''' and Enter moves through them in that order, ending on the Save button.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' InitializeComponent must run first, because every control field stays Nothing until it has
    ''' been called.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregue cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Close()
    End Sub

    ''' <summary>
    ''' Only the four text boxes are cleared. The scroll bar position and the focus are left as they
    ''' are.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBox1.Text = "" 'Limpia el campo "código"
        TextBox2.Text = "" 'Limpia el campo "nombre y apellidos"
        TextBox3.Text = "" 'Limpia el campo "dirección"
        TextBox4.Text = "" 'Limpia el campo "teléfono"
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    End Sub

    Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Character code 13 is the carriage return that Enter sends. e.Handled is left False, so the
    ''' key still gets the text box's default processing after focus moves.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress

        'Para que al precionar la tecla enter o intro la cursor se valla
        'al campo deceado
        If (Asc(e.KeyChar) = 13) Then
            TextBox2.Focus() 'Siguiente campo "TEXTBOX2"
        End If
    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        If (Asc(e.KeyChar) = 13) Then
            TextBox3.Focus() 'Siguiente campo "TEXTBOX3"
        End If
    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        If (Asc(e.KeyChar) = 13) Then
            TextBox4.Focus() 'Siguiente campo "TEXTBOX4"
        End If
    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        If (Asc(e.KeyChar) = 13) Then
            ' The last field hands focus to the Save button instead of wrapping back to the code
            ' field.
            Button2.Focus()     'Siguiente campo "BUTTON2" Botón Grabar
        End If
    End Sub

    Private Sub Button2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Button2.KeyPress
        If (Asc(e.KeyChar) = 13) Then
            Button2.Focus() 'Campo "BUTTON2" Botón Grabar
        End If
    End Sub

    Private Sub Button1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Button1.KeyPress
        If (Asc(e.KeyChar) = 13) Then
            Button1.Focus() 'Campo "BUTTON1" Botón Nuevo
        End If
    End Sub
End Class
