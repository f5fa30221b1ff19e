''' <summary>
''' Drives Form2 as a user does: the form is shown and its buttons are pressed with PerformClick.
''' </summary>
Public Class Form2Tests

    <Fact>
    Public Sub StartOpensTheSalesTaxWindow()
        Dim title As String = Nothing
        Dim states As Integer
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' Stopping the timer first keeps a later tick from running this
                                   ' check again while the form is closing.
                                   timer.Stop()
                                   ' The tick runs inside the message loop that the entry point
                                   ' starts, so the form it opened is already listed here as the
                                   ' first open form.
                                   Dim form As Form2 = Application.OpenForms(0)
                                   title = form.Text
                                   states = CType(form.Controls("statelist"), ComboBox).Items.Count
                                   ' Closing the form ends that message loop, which lets the
                                   ' Invoke call below return.
                                   form.Close()
                               End Sub
        timer.Start()
        ' Invoke blocks until the entry point returns, so the tick handler above must close the
        ' form or this test never ends.
        GetType(Form2).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        timer.Dispose()
        Assert.Equal("Sales Tax Generator", title)
        ' The state list must hold fifty items as soon as the window opens.
        Assert.Equal(50, states)
    End Sub

    <Fact>
    Public Sub GenerateTaxRateShowsTheStatesRate()
        Using form As Form2 = Shown()
            GenerateRate(form, "California")
            ' The rate is shown as plain decimal text, for example 0.0725 for California.
            Assert.Equal("0.0725", form.Controls("TextBox1").Text)
            GenerateRate(form, "Wisconsin")
            Assert.Equal("0.05", form.Controls("TextBox1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub GenerateSalesTaxShowsTaxAndTotalRoundedToCents()
        Using form As Form2 = Shown()
            GenerateRate(form, "California")
            form.Controls("TextBox2").Text = "10.50"
            Press(form, "Button2")
            ' 10.50 times 0.0725 is 0.76125, which shows as 0.76, and 10.50 plus 0.76125 is
            ' 11.26125, which shows as 11.26.
            Assert.Equal("0.76", form.Controls("TextBox3").Text)
            Assert.Equal("11.26", form.Controls("TextBox4").Text)
        End Using
    End Sub

    <Fact>
    Public Sub QuitClosesTheWindow()
        ' No Using block here, because Quit must dispose the form itself.
        Dim form As Form2 = Shown()
        Press(form, "Button4")
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub NoStateSelectedAsksForAStateAndComputesNothing()
        Using form As Form2 = Shown()
            Assert.Equal("Please select a state.", MessageOf(form, "Button1"))
            Assert.Equal("", form.Controls("TextBox1").Text)

            GenerateRate(form, "California")
            ' The state is cleared after a rate exists, so Button2 must check the state itself and
            ' not rely on TextBox1 being filled.
            form.Controls("statelist").Text = ""
            form.Controls("TextBox2").Text = "20"
            Assert.Equal("Please select a state.", MessageOf(form, "Button2"))
            Assert.Equal("", form.Controls("TextBox3").Text)
            Assert.Equal("", form.Controls("TextBox4").Text)
        End Using
    End Sub

    <Fact>
    Public Sub NoPriceAsksForThePriceAndComputesNothing()
        Using form As Form2 = Shown()
            GenerateRate(form, "California")
            Assert.Equal("Please enter the price of your product(s).", MessageOf(form, "Button2"))
            ' Text that is not a number gets the same prompt as an empty price.
            form.Controls("TextBox2").Text = "abc"
            Assert.Equal("Please enter the price of your product(s).", MessageOf(form, "Button2"))
            Assert.Equal("", form.Controls("TextBox3").Text)
            Assert.Equal("", form.Controls("TextBox4").Text)
        End Using
    End Sub

    <Fact>
    Public Sub NoRateGeneratedAsksForTheRateAndComputesNothing()
        Using form As Form2 = Shown()
            ' The state is typed in without pressing Button1, so TextBox1 stays empty.
            form.Controls("statelist").Text = "Texas"
            form.Controls("TextBox2").Text = "20"
            Assert.Equal("Please generate the tax rate first.", MessageOf(form, "Button2"))
            Assert.Equal("", form.Controls("TextBox3").Text)
        End Using
    End Sub

    Private Shared Function Shown() As Form2
        Dim form As New Form2
        ' The form is shown because PerformClick raises Click only on a button that can be
        ' selected.
        form.Show()
        Return form
    End Function

    Private Shared Sub GenerateRate(form As Form2, state As String)
        form.Controls("statelist").Text = state
        Press(form, "Button1")
    End Sub

    Private Shared Sub Press(form As Form2, button As String)
        ' The string indexer searches only the form's direct children, so each named button must
        ' sit directly on the form.
        CType(form.Controls(button), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Presses the button and returns the text of the message box that it shows, closing the box
    ''' from a timer. Mono's message box form keeps its text in the field msgbox_text.
    ''' </summary>
    Private Shared Function MessageOf(form As Form2, button As String) As String
        Dim text As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        ' The message box is modal, so Press below blocks in its loop, and this tick runs there
        ' and finds it as the open form that is not Form2.
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If Not TypeOf open Is Form2 Then
                                           ' The timer is stopped before the box closes, so only
                                           ' one box is read.
                                           timer.Stop()
                                           text = open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(open)
                                           open.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Press(form, button)
        timer.Dispose()
        ' If no other form opened before Press returned, this is Nothing.
        Return text
    End Function
End Class
