' Drives FrmMathThing as a user would: text typed into its boxes, its buttons clicked.
Public Class FrmMathThingTests

    ''' <summary>
    ''' Shows the form before returning it, since Button.PerformClick does nothing unless the button
    ''' can be selected, which needs a visible form.
    ''' </summary>
    Private Shared Function ShownForm() As Global.MathThing.FrmMathThing
        Dim form As New Global.MathThing.FrmMathThing()
        form.Show()
        Return form
    End Function

    ' Clicks the button and answers every message box that it opens; returns how many there were.
    Private Shared Function ClickAnsweringMessages(form As Form, button As Button) As Integer
        Dim shown As Integer = 0
        ' The WinForms timer ticks on the UI thread even while a modal loop started by the click
        ' runs. Every 100 ms it closes each open form other than the one under test and counts it.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each other As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If other IsNot form Then
                            shown += 1
                            other.Close()
                        End If
                    Next
                End Sub
            timer.Start()
            ' This blocks until the click handler returns, so the count is final once the Using
            ' block ends.
            button.PerformClick()
        End Using
        Return shown
    End Function

    <Fact>
    Public Sub NumberTypedTwiceThenDividedBy7_11_13GivesItBack()
        Using form = ShownForm()
            form.txtUserEnter.Text = "123"
            form.btnDouble3Digit.PerformClick()
            Assert.Equal("123123", form.txtDouble3Digit.Text)
            ' Each divide button is checked before it is clicked, because the steps run in a fixed
            ' order.
            Assert.True(form.btnDivide7.Enabled)
            form.btnDivide7.PerformClick()
            Assert.Equal("17589", form.txtDivide7.Text)
            Assert.True(form.btnDivide11.Enabled)
            form.btnDivide11.PerformClick()
            Assert.Equal("1599", form.txtDivide11.Text)
            Assert.True(form.btnDivide13.Enabled)
            form.btnDivide13.PerformClick()
            Assert.Equal("123", form.txtDivide13.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("abc", "abc")>
    <InlineData("42", "")>
    Public Sub InputThatIsNotAThreeDigitNumberStopsWithAMessage(typed As String, left As String)
        Using form = ShownForm()
            form.txtUserEnter.Text = typed
            Assert.Equal(1, ClickAnsweringMessages(form, form.btnDouble3Digit))
            Assert.Equal(left, form.txtUserEnter.Text)
            Assert.Equal("", form.txtDouble3Digit.Text)
            Assert.False(form.btnDivide7.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheBoxesAndDisablesTheSteps()
        Using form = ShownForm()
            ' Clicking every step first fills all the boxes and enables the buttons, so the Clear
            ' button has something to undo.
            Dim steps = {form.btnDouble3Digit, form.btnDivide7, form.btnDivide11, form.btnDivide13}
            form.txtUserEnter.Text = "123"
            For Each button In steps
                button.PerformClick()
            Next
            form.btnClear.PerformClick()
            For Each box In {form.txtUserEnter, form.txtDouble3Digit, form.txtDivide7, form.txtDivide11, form.txtDivide13}
                Assert.Equal("", box.Text)
            Next
            For Each button In steps
                Assert.False(button.Enabled)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TheProgramStartsWithFrmMathThingAsItsMainForm()
        Dim app As New Global.MathThing.My.MyApplication()
        ' OnCreateMainForm is non-public, so it is called through reflection. This sets the main
        ' form without starting the application.
        GetType(Global.MathThing.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Assert.IsType(Of Global.MathThing.FrmMathThing)(app.ApplicationContext.MainForm)
    End Sub
End Class
