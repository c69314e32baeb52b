<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests need to drive the windows as a user would, on the test's own thread.
''' </summary>
Friend Module Ui

    ''' <summary>
    ''' Pumps the message loop until Condicion holds or five seconds pass, and tells whether it held.
    ''' </summary>
    Function Esperar(ByVal Condicion As Func(Of Boolean)) As Boolean
        Dim Limite As Date = Now.AddSeconds(5)
        Do Until Condicion()
            If Now > Limite Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' The open window of type T that the last action opened.
    ''' </summary>
    Function Abierta(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>
    ''' Runs Accion, answering each MsgBox that it opens with Respuesta, and returns how many opened.
    ''' </summary>
    Function Responder(ByVal Respuesta As DialogResult, ByVal Accion As Action) As Integer
        Dim Vistos As Integer = 0
        Using Reloj As New Timer With {.Interval = 50}
            AddHandler Reloj.Tick, Sub()
                                       Dim Caja As Form = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                       If Caja Is Nothing Then Exit Sub
                                       Vistos += 1
                                       Caja.DialogResult = Respuesta
                                   End Sub
            Reloj.Start()
            Accion()
        End Using
        Return Vistos
    End Function

    ''' <summary>
    ''' Raises the event that real input raises on a control, through its protected On... method
    ''' (OnKeyPress, OnScroll).
    ''' </summary>
    Sub Lanzar(ByVal Control As Control, ByVal Metodo As String, ByVal Args As EventArgs)
        Control.GetType().GetMethod(Metodo, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Control, New Object() {Args})
    End Sub
End Module
