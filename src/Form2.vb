''' <summary>
''' Customer data screen. The four fields run in the order code, name and surname, address, phone,
''' and Enter moves through them in that order, ending on the Save button.
''' </summary>
Public Class Form2

    ' The saved customers: one table of four columns, kept as XML in clientes.xml beside the program.
    Private Datos As New DataSet("Clientes")
    Private Clientes As DataTable = Datos.Tables.Add("Cliente")
    Private Archivo As String = IO.Path.Combine(Application.StartupPath, "clientes.xml")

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
        Mostrar(HScrollBar1.Value) 'Vuelve al cliente de la barra
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If TextBox1.Text = "" OrElse Not Clientes.Rows.Find(TextBox1.Text) Is Nothing Then
            MsgBox("El Código está vacío o ya existe", MsgBoxStyle.Exclamation, "Mantenimiento de Datos de Clientes")
            Exit Sub
        End If
        Clientes.Rows.Add(TextBox1.Text, TextBox2.Text, TextBox3.Text, TextBox4.Text)
        Guardar(Clientes.Rows.Count - 1)
    End Sub

    Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
        Mostrar(e.NewValue)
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
        Dim Cliente As DataRow = Buscar()
        If Cliente Is Nothing Then Exit Sub
        Cliente.ItemArray = New Object() {TextBox1.Text, TextBox2.Text, TextBox3.Text, TextBox4.Text}
        Guardar(Clientes.Rows.IndexOf(Cliente))
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim Cliente As DataRow = Buscar()
        If Cliente Is Nothing Then Exit Sub
        Clientes.Rows.Remove(Cliente)
        Guardar(HScrollBar1.Value)
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Clientes.Columns.Add("Codigo")
        Clientes.Columns.Add("Nombre")
        Clientes.Columns.Add("Direccion")
        Clientes.Columns.Add("Telefono")
        Clientes.PrimaryKey = New DataColumn() {Clientes.Columns(0)}
        If IO.File.Exists(Archivo) Then Datos.ReadXml(Archivo)
        HScrollBar1.LargeChange = 1 'Un cliente por paso
        Mostrar(0)
    End Sub

    ''' <summary>
    ''' The saved customer whose code is in the code field; when there is none, a MsgBox says so and
    ''' Nothing is returned.
    ''' </summary>
    Private Function Buscar() As DataRow
        Buscar = Clientes.Rows.Find(TextBox1.Text)
        If Buscar Is Nothing Then
            MsgBox("No existe un Cliente con ese Código", MsgBoxStyle.Exclamation, "Mantenimiento de Datos de Clientes")
        End If
    End Function

    ''' <summary>
    ''' Writes every customer to the data file, then shows the one at Posicion.
    ''' </summary>
    Private Sub Guardar(ByVal Posicion As Integer)
        Datos.WriteXml(Archivo)
        Mostrar(Posicion)
    End Sub

    ''' <summary>
    ''' Fits the scroll bar to the number of customers and shows the one at Posicion (the last one
    ''' when Posicion is past the end) in the four fields; with no customer the fields are cleared.
    ''' </summary>
    Private Sub Mostrar(ByVal Posicion As Integer)
        HScrollBar1.Maximum = Math.Max(Clientes.Rows.Count - 1, 0)
        HScrollBar1.Value = Math.Min(Posicion, HScrollBar1.Maximum)
        If Clientes.Rows.Count = 0 Then
            Button1_Click(Nothing, Nothing)
            Exit Sub
        End If
        Dim Cliente As DataRow = Clientes.Rows(HScrollBar1.Value)
        TextBox1.Text = Cliente(0).ToString()
        TextBox2.Text = Cliente(1).ToString()
        TextBox3.Text = Cliente(2).ToString()
        TextBox4.Text = Cliente(3).ToString()
    End Sub

    ''' <summary>
    ''' Keys.Enter has the value 13, the character code of the carriage return that Enter sends.
    ''' e.Handled is left False, so the key still gets the text box's default processing after focus
    ''' moves.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress

        'Para que al precionar la tecla enter o intro la cursor se valla
        'al campo deceado
        If (Asc(e.KeyChar) = Keys.Enter) Then
            TextBox2.Focus() 'Siguiente campo "TEXTBOX2"
        End If
    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        If (Asc(e.KeyChar) = Keys.Enter) Then
            TextBox3.Focus() 'Siguiente campo "TEXTBOX3"
        End If
    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        If (Asc(e.KeyChar) = Keys.Enter) Then
            TextBox4.Focus() 'Siguiente campo "TEXTBOX4"
        End If
    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        If (Asc(e.KeyChar) = Keys.Enter) Then
            ' The last field hands focus to the Save button instead of wrapping back to the code
            ' field.
            Button2.Focus()     'Siguiente campo "BUTTON2" Botón Grabar
        End If
    End Sub

    Private Sub Button2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Button2.KeyPress
        If (Asc(e.KeyChar) = Keys.Enter) Then
            Button2.Focus() 'Campo "BUTTON2" Botón Grabar
        End If
    End Sub

    Private Sub Button1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Button1.KeyPress
        If (Asc(e.KeyChar) = Keys.Enter) Then
            Button1.Focus() 'Campo "BUTTON1" Botón Nuevo
        End If
    End Sub
End Class
