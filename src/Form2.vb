''' <summary>
''' Checks a guessed weight: the first button scales the typed value to grams by the checked option,
''' compares it with a fixed reference weight and shows the ratio as a percentage, while the other
''' buttons show a message or close the form.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' If no option is checked the factor stays 0, so the result is 0 %; if several are
        ' checked, the later If wins.
        Dim gewmasstab As Integer
        If Gewmasstab1.Checked = True Then

            gewmasstab = 1

        End If

        If Gewmasstab2.Checked = True Then

            gewmasstab = 1000


        End If


        If Gewmasstab3.Checked = True Then

            gewmasstab = 1000000


        End If

        ' Rejecting non-numeric text first lets the implicit string-to-number conversions below
        ' succeed.
        If Not IsNumeric(TextBox1.Text) Then
            MsgBox("Sie müssen einen glaubhaften Wert eingeben")
            Return
        End If

        ' The text is converted to a number here; zero returns without a message.
        If TextBox1.Text = 0 Then

            Return
        End If
        Dim werthilfe As Double
        werthilfe = TextBox1.Text 'ich brauche halt einen WERT als Number zum ver-und umrechnen!!!


        werthilfe = werthilfe * gewmasstab 'jetzt sind wir bei Gramm


        Dim gewichtswerte As Double
        gewichtswerte = 6.8


        Dim gew_diff As Double
        ' For example, input 3 with factor 1000 gives 3000 / 6.8 * 100 ≈ 44117.65 %.
        gew_diff = (werthilfe / gewichtswerte) * 100


        Label5.Text = " Ihre Annahme liegt etwa bei " &
      " " & Format(gew_diff, "#,###.##") & " %  des wirklichen Wertes!" &
      vbCrLf & "Dieser liegt bei " & Format(gewichtswerte, "#,###.##") & "Gramm ," &
      vbCrLf & "ausgehend von einem spezifischen Gewicht von Stahl von 7,8 Gramm pro cm!" &
      vbCrLf & "kann das ja jeder selbst ausrechnen"

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        MsgBox("Uns sind die Fragen ausgegangen, bitte abbrechen")

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
