''' <summary>
''' Compares a user's guess of a water-level rise, entered in cm, m or km, with a fixed rise of
''' about 97.95 cm, and appends the guess as a percentage of that rise to a label. The other buttons
''' open Form2 or close this form.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Factor that converts the entry to centimetres, the unit of anstieg: cm 1, m 100, km
        ' 100000.
        Dim masstab As Integer
        Dim annahme As Double
        ' If no option is checked, masstab stays 0 and every guess gives 0 %; if several were
        ' checked, the last check would win.
        If optmasstab1.Checked = True Then
            masstab = 1
        End If
        If optmasstab2.Checked = True Then
            masstab = 100
        End If
        If optmasstab3.Checked = True Then
            masstab = 100000
        End If

        ' A non-numeric entry shows the message, and the next line leaves before CDbl can fail on
        ' it.
        If (Not IsNumeric(TextBox1.Text)) Then MsgBox("Sie müssen einen glaubhaften Wert eingeben")
        If (Not IsNumeric(TextBox1.Text)) Then Exit Sub

        annahme = CDbl(TextBox1.Text)
        annahme = annahme * masstab
        Dim anstieg As Double
        anstieg = 97.94776119402985 'Wasserspiegel:  97.947761194 cm  wenn alle Menschen in Bodesee bedingungsgemäß im sichtbaren Bereich 
        '                                       des Bodenseeufer baden würden.

        Dim prozent As Double
        ' Example: 50 with metres gives 5000 cm, and 5000 / 97.9478 × 100 ≈ 5104.76 %.
        prozent = annahme / anstieg * 100


        ' The text is appended rather than replaced, so each click adds another result, and Fix
        ' shows the rise cut down to 97.
        Label5.Text = Label5.Text + vbCrLf + " Ihre Annahme liegt bei etwa:  " + Format(prozent, "#,###.##") + " %  des fiktiven Wertes!" + vbCrLf + "Dieser liegt bei " & Fix(anstieg) & "cm ," + vbCrLf + "ausgehend von 7 Milliarden Menschen à 75 kg und 1 kg = 1 dm^3 bei einer " + vbCrLf + "Fläche des Bodensees von 536 km^2 !"


    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form2.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
