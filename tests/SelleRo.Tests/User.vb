' Every test starts the program, and its forms are shared by the whole process.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program as its Sub Main does and works its forms as a user does: buttons by their
''' text, picks from the lists that are shown.
''' </summary>
Friend Module User

    ''' <summary>
    ''' Starts the program on a thread of its own, runs the steps on the form it shows first, then
    ''' closes every form, which ends the run.
    ''' </summary>
    Sub Start(ByVal steps As Action(Of Form))
        Dim failure As Exception = Nothing
        Dim run As New Threading.Thread(
            Sub()
                Dim once As EventHandler = Nothing
                once = Sub(sender, e)
                           RemoveHandler Application.Idle, once
                           Try
                               steps(Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Visible))
                           Catch ex As Exception
                               failure = ex
                           End Try
                           For Each form In Application.OpenForms.Cast(Of Form)().ToArray()
                               form.Dispose()
                           Next
                           Application.ExitThread()
                       End Sub
                AddHandler Application.Idle, once
                Call New SelleRo.My.MyApplication().Run(New String() {})
            End Sub)
        run.SetApartmentState(Threading.ApartmentState.STA)
        run.Start()
        run.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Clicks the menu's button with this text and returns the screen it shows.
    ''' </summary>
    Function Open(ByVal menu As Form, ByVal screen As String) As Form
        Click(menu, screen)
        Assert.False(menu.Visible)
        Return Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Visible)
    End Function

    ''' <summary>
    ''' Clicks the button or radio button with this text; both have PerformClick.
    ''' </summary>
    Sub Click(ByVal form As Form, ByVal text As String)
        Dim button As Object = form.Controls.OfType(Of ButtonBase)().Single(Function(b) b.Text = text)
        button.PerformClick()
    End Sub

    ''' <summary>
    ''' Picks each item from the one shown list that holds it.
    ''' </summary>
    Sub Pick(ByVal screen As Form, ByVal ParamArray items() As String)
        For Each item In items
            screen.Controls.OfType(Of ListBox)().Single(Function(l) l.Visible AndAlso l.Items.Contains(item)).SelectedItem = item
        Next
    End Sub

    Function GetCode(ByVal screen As Form) As String
        Click(screen, "Get Code")
        Return screen.Controls.OfType(Of TextBox)().Single().Text
    End Function

    ''' <summary>
    ''' The names of the lists that are shown, in order.
    ''' </summary>
    Function ShownLists(ByVal screen As Form) As String()
        Return screen.Controls.OfType(Of ListBox)().Where(Function(l) l.Visible).Select(Function(l) l.Name).OrderBy(Function(n) n).ToArray()
    End Function

    ''' <summary>
    ''' Asserts that one shown list stands in place of another.
    ''' </summary>
    Sub AssertSwapped(ByVal before() As String, ByVal after() As String)
        Assert.Equal(before.Length, after.Length)
        Assert.NotEqual(before, after)
    End Sub
End Module
