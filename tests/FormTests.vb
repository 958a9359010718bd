' Drives the forms as a user does: type, choose the unit, press the button, read Label5.
Public Class FormTests
    Implements IDisposable

    ' Reaches the start's main form, which the program itself names.
    Private Class Start
        Inherits Global.FangFrag.My.MyApplication
        ''' <summary>
        ''' Runs the protected creation step that sets MainForm and hands that form back without
        ''' starting a message loop.
        ''' </summary>
        Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    Public Sub New()
        ' German culture makes the expected strings use a comma for decimals and dots for
        ' thousands, and governs how the forms parse input.
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The list is copied first because each Close removes a form from OpenForms while the loop
        ' runs.
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            open.Close()
        Next
    End Sub

    ' Presses the button and returns what the message box it opened said, closing it; Nothing when none opened.
    Private Shared Function MessageOf(button As Button) As String
        Dim message As String = Nothing
        ' The Timer ticks on the UI thread, and PerformClick does not return while a message box
        ' is open, so only the timer's handler can read and close the box.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                    ' The box's text is read from its private field by reflection, because the
                    ' form exposes no public member for it.
                    message = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                    box.Close()
                Next
            End Sub
        timer.Start()
        button.PerformClick()
        ' Disposing the timer stops it, so it cannot close a message box opened by a later call.
        timer.Dispose()
        Return message
    End Function

    <Fact>
    Public Sub StartOpensForm1WithItsInstructions()
        ' The form is only created, so Show is needed before it can be checked like a running
        ' window.
        Dim form = Assert.IsType(Of Form1)(New Start().CreateMainForm())
        form.Show()
        Assert.Equal("Form1", form.Text)
        Assert.Contains("cm, m oder km", form.Label3.Text)
    End Sub

    <Fact>
    Public Sub Form1ComparesTheEstimateInEachUnitWithTheLakesRise()
        Dim form As New Form1()
        form.Show()
        Assert.Equal("Sie müssen einen glaubhaften Wert eingeben", MessageOf(form.Button1))
        form.TextBox1.Text = "abc"
        Assert.Equal("Sie müssen einen glaubhaften Wert eingeben", MessageOf(form.Button1))
        Assert.Equal("Ergebnis", form.Label5.Text)
        form.TextBox1.Text = "1"
        ' Every unit is pressed in turn, and Label5 keeps the earlier results, so one text holds
        ' all three.
        For Each unit In {form.optmasstab1, form.optmasstab2, form.optmasstab3}
            unit.Checked = True
            Assert.Null(MessageOf(form.Button1))
        Next
        Dim lines = form.Label5.Text.Split({vbCrLf}, StringSplitOptions.None)
        Assert.Equal("Ergebnis", lines(0))
        Assert.Equal(" Ihre Annahme liegt bei etwa:  1,02 %  des fiktiven Wertes!", lines(1))
        Assert.Equal("Dieser liegt bei 97cm ,", lines(2))
        ' Each percentage is 100 times, then 1000 times, the one before.
        Assert.Equal(" Ihre Annahme liegt bei etwa:  102,1 %  des fiktiven Wertes!", lines(5))
        Assert.Equal(" Ihre Annahme liegt bei etwa:  102.095,24 %  des fiktiven Wertes!", lines(9))
    End Sub

    <Fact>
    Public Sub Form1NewQuestionShowsForm2()
        Dim form As New Form1()
        form.Show()
        form.Button2.PerformClick()
        Assert.True(Application.OpenForms.OfType(Of Form2)().Single().Visible)
    End Sub

    <Fact>
    Public Sub Form1CloseClosesTheWindow()
        Dim form As New Form1()
        form.Show()
        form.Button3.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub Form2ComparesTheEstimateInEachUnitWithTheBallsWeight()
        Dim form As New Form2()
        form.Show()
        Assert.Equal("Sie müssen einen glaubhaften Wert eingeben", MessageOf(form.Button1))
        form.TextBox1.Text = "abc"
        Assert.Equal("Sie müssen einen glaubhaften Wert eingeben", MessageOf(form.Button1))
        form.TextBox1.Text = "0"
        ' Zero gets past the check without a message, but Label5 keeps its starting text.
        Assert.Null(MessageOf(form.Button1))
        Assert.Equal("Ergebnis", form.Label5.Text)
        form.TextBox1.Text = "1"
        For Each expected In {New With {.Unit = form.Gewmasstab1, .Percent = "14,71"},
                              New With {.Unit = form.Gewmasstab2, .Percent = "14.705,88"},
                              New With {.Unit = form.Gewmasstab3, .Percent = "14.705.882,35"}}
            expected.Unit.Checked = True
            form.Button1.PerformClick()
            ' StartsWith passes on each press, so Label5 is replaced rather than extended. For
            ' example, 1 against 6,8 gives 14,71, and each later unit multiplies that by 1000.
            Assert.StartsWith(" Ihre Annahme liegt etwa bei  " & expected.Percent & " %  des wirklichen Wertes!" & vbCrLf & "Dieser liegt bei 6,8Gramm ,", form.Label5.Text)
        Next
    End Sub

    <Fact>
    Public Sub Form2NewQuestionSaysTheQuestionsHaveRunOut()
        Dim form As New Form2()
        form.Show()
        ' This button only reports that there are no more questions.
        Assert.Equal("Uns sind die Fragen ausgegangen, bitte abbrechen", MessageOf(form.Button2))
    End Sub

    <Fact>
    Public Sub Form2CloseClosesForm2()
        Dim form As New Form2()
        form.Show()
        form.Button3.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
