' Shows in one label which of the first six list view items is selected and in another the text of
' the tree node just selected, and closes the form from a button.
Option Strict Off
Option Explicit On 
Public Class Form3

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Me.Close()  ' Cerramos y abandonamos el sub

    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        ' Items are tested by fixed index from 0 to 5 in order, so the lowest selected index
        ' decides the text; with nothing selected the label keeps its old text, and Item(n) throws
        ' if the list holds fewer items than an index reached.
        If ListView1.Items.Item(0).Selected Then
            Me.lblelegido.Text = "Usted elegió Abrir"
        ElseIf ListView1.Items.Item(1).Selected Then
            Me.lblelegido.Text = " Usted ha elegido el CD-ROM"
        ElseIf ListView1.Items.Item(2).Selected Then
            Me.lblelegido.Text = "Usted elegió el Disco C:"
        ElseIf ListView1.Items.Item(3).Selected Then
            Me.lblelegido.Text = "Usted elegió Guardar"
        ElseIf ListView1.Items.Item(4).Selected Then
            Me.lblelegido.Text = "Usted elegió Hora"
        ElseIf ListView1.Items.Item(5).Selected Then
            Me.lblelegido.Text = "Usted ha elegido el icono Mi PC"
        End If
    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect

        ' e.Node is the node whose selection raised the event, so the label always mirrors the
        ' latest choice.
        Me.lblseleccion.Text = e.Node.Text

    End Sub

    Private Sub lblseleccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblseleccion.Click

    End Sub
End Class
