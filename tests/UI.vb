Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real forms: a main page as the program's start shows it, and modal dialogs answered
''' from a timer while they are open.
''' </summary>
Friend Module UI

    ''' <summary>
    ''' Shows a new main page over new shared objects, as a fresh start of the program has them.
    ''' </summary>
    Function StartMain() As mainPage
        cItems = New clsItems : cDiscountDetails = New DiscountDetails : cOrderDetails = New orderDetails
        Dim main As New mainPage
        main.Show()
        Return main
    End Function

    ''' <summary>
    ''' The newest visible open form of type T.
    ''' </summary>
    Function Opened(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Last(Function(f) f.Visible)
    End Function

    ''' <summary>
    ''' Once a visible form that fits shows, runs answer on it from a timer, so that a modal dialog
    ''' opened after this call can be answered. Stopping the returned timer withdraws the answer.
    ''' </summary>
    Function AnswerWhere(fits As Func(Of Form, Boolean), answer As Action(Of Form)) As Timer
        Dim tm As New Timer With {.Interval = 20}
        AddHandler tm.Tick, Sub()
                                Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(o) o.Visible AndAlso fits(o))
                                If f Is Nothing Then Return
                                tm.Stop() : tm.Dispose()
                                answer(f)
                            End Sub
        tm.Start()
        Return tm
    End Function

    Sub Answer(Of T As Form)(answer As Action(Of T))
        AnswerWhere(Function(f) TypeOf f Is T, Sub(f) answer(CType(f, T)))
    End Sub

    ''' <summary>
    ''' Runs act and closes the message box that it shows, if any; returns the message's text (Mono
    ''' keeps it in msgbox_text), or Nothing.
    ''' </summary>
    Function Message(act As Action) As String
        Dim seen As String = Nothing
        Dim tm = AnswerWhere(Function(f) f.GetType().Name = "MessageBoxForm",
                             Sub(f)
                                 seen = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                                 f.Close()
                             End Sub)
        act()
        tm.Stop() : tm.Dispose()
        Return seen
    End Function

    ''' <summary>
    ''' Opens a department's item form with its button, enters a quantity for one item and presses OK.
    ''' </summary>
    Sub Buy(Of T As Form)(department As Button, item As Integer, quantity As String)
        department.PerformClick()
        Dim f = Opened(Of T)()
        f.Controls("txtItem" & item).Text = quantity
        CType(f.Controls("btnOK"), Button).PerformClick()
    End Sub
End Module
