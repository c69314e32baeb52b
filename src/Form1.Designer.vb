Partial Class Form1
    Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
		End If
		MyBase.Dispose(disposing)
	End Sub

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem19 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem20 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem22 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem23 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem24 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem25 As System.Windows.Forms.MenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    'REQUIRED BY THE HELP SYSTEM

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents MenuItem26 As System.Windows.Forms.MenuItem
    Friend WithEvents StatusBarPanel3 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel6 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents MenuItem31 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem17 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents MenuItem27 As System.Windows.Forms.MenuItem
    Friend WithEvents StatusBarPanel4 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel5 As System.Windows.Forms.StatusBarPanel
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem21 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuItem26 = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.MenuItem24 = New System.Windows.Forms.MenuItem
        Me.MenuItem25 = New System.Windows.Forms.MenuItem
        Me.MenuItem22 = New System.Windows.Forms.MenuItem
        Me.MenuItem23 = New System.Windows.Forms.MenuItem
        Me.MenuItem14 = New System.Windows.Forms.MenuItem
        Me.MenuItem15 = New System.Windows.Forms.MenuItem
        Me.MenuItem19 = New System.Windows.Forms.MenuItem
        Me.MenuItem16 = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MenuItem17 = New System.Windows.Forms.MenuItem
        Me.MenuItem27 = New System.Windows.Forms.MenuItem
        Me.MenuItem20 = New System.Windows.Forms.MenuItem
        Me.MenuItem31 = New System.Windows.Forms.MenuItem
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel3 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel4 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel5 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel6 = New System.Windows.Forms.StatusBarPanel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem8, Me.MenuItem12, Me.MenuItem22, Me.MenuItem14, Me.MenuItem31})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem4, Me.MenuItem21, Me.MenuItem7})
        Me.MenuItem1.Text = "&Archivo"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem3})
        Me.MenuItem2.Text = "A&brir"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 0
        Me.MenuItem3.Shortcut = System.Windows.Forms.Shortcut.CtrlO
        Me.MenuItem3.Text = "A&rchivo..."
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 1
        Me.MenuItem4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem5, Me.MenuItem6})
        Me.MenuItem4.Text = "&Configurar"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 0
        Me.MenuItem5.Shortcut = System.Windows.Forms.Shortcut.CtrlP
        Me.MenuItem5.Text = "&Printer..."
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 1
        Me.MenuItem6.Shortcut = System.Windows.Forms.Shortcut.CtrlD
        Me.MenuItem6.Text = "Dri&ve..."
        '
        'MenuItem21
        '
        Me.MenuItem21.Index = 2
        Me.MenuItem21.Text = "-"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 3
        Me.MenuItem7.Text = "&Salir"
        '
        'MenuItem8
        '
        Me.MenuItem8.DefaultItem = True
        Me.MenuItem8.Index = 1
        Me.MenuItem8.MdiList = True
        Me.MenuItem8.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem9, Me.MenuItem26})
        Me.MenuItem8.Text = "A&plicación"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 0
        Me.MenuItem9.Shortcut = System.Windows.Forms.Shortcut.AltF1
        Me.MenuItem9.Text = "&HOTELES"
        '
        'MenuItem26
        '
        Me.MenuItem26.Checked = True
        Me.MenuItem26.DefaultItem = True
        Me.MenuItem26.Index = 1
        Me.MenuItem26.Shortcut = System.Windows.Forms.Shortcut.AltBksp
        Me.MenuItem26.Text = "Sistema de Consulta de Datos"
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 2
        Me.MenuItem12.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem24, Me.MenuItem25})
        Me.MenuItem12.Text = "U&tilidades"
        '
        'MenuItem24
        '
        Me.MenuItem24.DefaultItem = True
        Me.MenuItem24.Index = 0
        Me.MenuItem24.MdiList = True
        Me.MenuItem24.Shortcut = System.Windows.Forms.Shortcut.CtrlB
        Me.MenuItem24.Text = "Backup..."
        '
        'MenuItem25
        '
        Me.MenuItem25.DefaultItem = True
        Me.MenuItem25.Index = 1
        Me.MenuItem25.MdiList = True
        Me.MenuItem25.Shortcut = System.Windows.Forms.Shortcut.CtrlR
        Me.MenuItem25.Text = "Restore..."
        '
        'MenuItem22
        '
        Me.MenuItem22.Index = 3
        Me.MenuItem22.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem23})
        Me.MenuItem22.Text = "Memorias &HIC"
        '
        'MenuItem23
        '
        Me.MenuItem23.Checked = True
        Me.MenuItem23.DefaultItem = True
        Me.MenuItem23.Index = 0
        Me.MenuItem23.MdiList = True
        Me.MenuItem23.Shortcut = System.Windows.Forms.Shortcut.Del
        Me.MenuItem23.Text = "Característica de la Aplicación: Archivo MS-Word"
        '
        'MenuItem14
        '
        Me.MenuItem14.DefaultItem = True
        Me.MenuItem14.Index = 4
        Me.MenuItem14.MdiList = True
        Me.MenuItem14.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem15, Me.MenuItem19, Me.MenuItem16, Me.MenuItem10, Me.MenuItem17, Me.MenuItem27, Me.MenuItem20})
        Me.MenuItem14.Text = "A&yuda "
        '
        'MenuItem15
        '
        Me.MenuItem15.Checked = True
        Me.MenuItem15.Index = 0
        Me.MenuItem15.Shortcut = System.Windows.Forms.Shortcut.F1
        Me.MenuItem15.Text = "A&yuda Dinámica"
        '
        'MenuItem19
        '
        Me.MenuItem19.Index = 1
        Me.MenuItem19.Text = "-"
        '
        'MenuItem16
        '
        Me.MenuItem16.DefaultItem = True
        Me.MenuItem16.Index = 2
        Me.MenuItem16.MdiList = True
        Me.MenuItem16.RadioCheck = True
        Me.MenuItem16.Shortcut = System.Windows.Forms.Shortcut.CtrlF2
        Me.MenuItem16.Text = "C&ontenido..."
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 3
        Me.MenuItem10.Text = "-"
        '
        'MenuItem17
        '
        Me.MenuItem17.Index = 4
        Me.MenuItem17.MdiList = True
        Me.MenuItem17.Shortcut = System.Windows.Forms.Shortcut.F10
        Me.MenuItem17.Text = "Ayuda &Sobre la Ayuda"
        '
        'MenuItem27
        '
        Me.MenuItem27.Index = 5
        Me.MenuItem27.Text = "-"
        '
        'MenuItem20
        '
        Me.MenuItem20.Index = 6
        Me.MenuItem20.MdiList = True
        Me.MenuItem20.Shortcut = System.Windows.Forms.Shortcut.F7
        Me.MenuItem20.Text = "Acerca de Esta A&plicación"
        '
        'MenuItem31
        '
        Me.MenuItem31.DefaultItem = True
        Me.MenuItem31.Index = 5
        Me.MenuItem31.RadioCheck = True
        Me.MenuItem31.Shortcut = System.Windows.Forms.Shortcut.F12
        Me.MenuItem31.Text = "Sa&lir"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.Icon = CType(resources.GetObject("StatusBarPanel1.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel1.Text = "Aplicación Interacción Hombre Máquina"
        Me.StatusBarPanel1.ToolTipText = "Esta Aplicación fue diseñada cumpliendo las carácteristicas exijida por la Asigna" & _
        "tura Interacción Hombre Máquina: By MARIO RUIZ LOPEZ"
        Me.StatusBarPanel1.Width = 325
        '
        'StatusBar1
        '
        Me.StatusBar1.Font = New System.Drawing.Font("Arial", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBar1.ForeColor = System.Drawing.Color.Cornsilk
        Me.StatusBar1.Location = New System.Drawing.Point(0, 486)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2, Me.StatusBarPanel3, Me.StatusBarPanel4, Me.StatusBarPanel5, Me.StatusBarPanel6})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(800, 40)
        Me.StatusBar1.TabIndex = 1
        Me.StatusBar1.Text = "Aplicación Modelo Interaccón Persona Ordenador"
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.Text = "Fecha y Hora:"
        '
        'StatusBarPanel3
        '
        Me.StatusBarPanel3.Icon = CType(resources.GetObject("StatusBarPanel3.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel3.Width = 200
        '
        'StatusBarPanel4
        '
        Me.StatusBarPanel4.Width = 10
        '
        'StatusBarPanel5
        '
        Me.StatusBarPanel5.Text = "MARIO RUIZ LOPEZ"
        Me.StatusBarPanel5.ToolTipText = "Diseñado por Mario Ruiz Alumno de Máster en Plataformas y Aplicaciones Web, U" & _
        "niversidad Pontificia de Salamanca, Campus de Madrid, España"
        Me.StatusBarPanel5.Width = 250
        '
        'StatusBarPanel6
        '
        Me.StatusBarPanel6.Text = "F1:= Ayuda"
        Me.StatusBarPanel6.ToolTipText = "Presionado F1 puede obtener Ayuda sobre cómo usar la Aplicación"
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "IHM.chm"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Me.ClientSize = New System.Drawing.Size(800, 526)
        Me.Controls.Add(Me.StatusBar1)
        Me.ForeColor = System.Drawing.Color.Cornsilk
        Me.CNetHelpProvider.SetHelpKeyword(Me, "Form1.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.Text = "Menú Principal:  Sistema Comunicación Persona Máquina"
        Me.ToolTip1.SetToolTip(Me, "Esta aplicación fue diseñada por Mario Ruiz López, Alumno de MASTER EN PLATAFO" & _
                "RMAS WEB, Universidad Pontificia de Salamanca, Campus de Madrid, para la Asigant" & _
                "ura INTERACCION PERSONA ORDENADOR: Prof. Luis Ortega Sanz, Univ. de Ovi" & _
                "edo-España")
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

	End Sub

End Class
