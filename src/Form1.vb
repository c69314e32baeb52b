' Main window of the application, driven entirely by menu and timer events. Its menu items ask for
' confirmation before closing, launch an external program, open other forms, and show help. A
' timer keeps a status bar panel showing the current date and time. The handlers share no state,
' and none depends on another having run first.
Imports System.ComponentModel


Public Class Form1

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        ' Only a Yes answer closes the form; No leaves it open.
        If MsgBox("Está seguro que desea Salir", MsgBoxStyle.YesNo, "Aplicación Principal") = MsgBoxResult.Yes Then
            Me.Close()
        End If

    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        ' Shell starts the executable at this fixed path and returns without waiting for it.
        Shell("C:\Archivos de programa\Microsoft Office\OFFICE11\WINWORD.EXE")

    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick overwrites the panel with Now, converted to text in the current culture's
        ' format, so the clock updates at Timer1's interval.
        StatusBarPanel3.Text = Now
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        ' A new instance is created on every click, so repeated clicks open several independent,
        ' modeless windows.
        Dim A As New Form2
        A.Show()
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        If MsgBox("Salir del Sistema!!!", MsgBoxStyle.YesNo, "Aplicación Principal") = MsgBoxResult.Yes Then
            Me.Close()
        End If
        ' These beeps sit outside the If, so they sound whatever the answer, even after Close is
        ' requested.
        Beep()
        Beep()
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Dim ff As New Form3
        ff.Show()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click

    End Sub

    Private Sub MenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem20.Click
        Dim aa As New acercayuda
        aa.Show()

    End Sub

    Private Sub MenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16.Click
        Dim a As New acerca
        a.Show()
    End Sub

    Private Sub MenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15.Click
        ' The help file, navigator and keyword all come from the values CNetHelpProvider holds for
        ' this form.
        Help.ShowHelp(Me, CNetHelpProvider.HelpNamespace, CNetHelpProvider.GetHelpNavigator(Me), CNetHelpProvider.GetHelpKeyword(Me))
    End Sub

    Private Sub MenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17.Click
    End Sub
End Class
