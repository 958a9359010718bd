<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Gewmasstab1 = New System.Windows.Forms.RadioButton()
        Me.Gewmasstab2 = New System.Windows.Forms.RadioButton()
        Me.Gewmasstab3 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(457, 283)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(129, 45)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Neue Frage"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(615, 283)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(129, 53)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Programm schließen"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Gewmasstab1
        '
        Me.Gewmasstab1.AutoSize = True
        Me.Gewmasstab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gewmasstab1.Location = New System.Drawing.Point(386, 45)
        Me.Gewmasstab1.Name = "Gewmasstab1"
        Me.Gewmasstab1.Size = New System.Drawing.Size(100, 24)
        Me.Gewmasstab1.TabIndex = 3
        Me.Gewmasstab1.Text = "in Gramm "
        Me.Gewmasstab1.UseVisualStyleBackColor = True
        '
        'Gewmasstab2
        '
        Me.Gewmasstab2.AutoSize = True
        Me.Gewmasstab2.Checked = True
        Me.Gewmasstab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gewmasstab2.Location = New System.Drawing.Point(386, 84)
        Me.Gewmasstab2.Name = "Gewmasstab2"
        Me.Gewmasstab2.Size = New System.Drawing.Size(117, 24)
        Me.Gewmasstab2.TabIndex = 4
        Me.Gewmasstab2.TabStop = True
        Me.Gewmasstab2.Text = "in Kilogramm"
        Me.Gewmasstab2.UseVisualStyleBackColor = True
        '
        'Gewmasstab3
        '
        Me.Gewmasstab3.AutoSize = True
        Me.Gewmasstab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gewmasstab3.Location = New System.Drawing.Point(386, 123)
        Me.Gewmasstab3.Name = "Gewmasstab3"
        Me.Gewmasstab3.Size = New System.Drawing.Size(97, 24)
        Me.Gewmasstab3.TabIndex = 5
        Me.Gewmasstab3.Text = "in Tonnen"
        Me.Gewmasstab3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("News Gothic MT", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(53, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(257, 105)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Was denken Sie:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vieviel wiegen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1.000  (tausen" &
    "d) Stahlkugeln" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mit einem Durchmesser von" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "einem (1) M" &
    "illimeter?"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(541, 17)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(509, 67)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(203, 80)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Bitte einen Wert eingeben und " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "diesen Button drücken" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "zur Berechnu" &
    "ng"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(386, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 20)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Eingabe :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("News Gothic MT", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(79, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 21)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Ergebnis"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(781, 348)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Gewmasstab3)
        Me.Controls.Add(Me.Gewmasstab2)
        Me.Controls.Add(Me.Gewmasstab1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Name = "Form2"
        Me.Text = "Form2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Gewmasstab1 As RadioButton
    Friend WithEvents Gewmasstab2 As RadioButton
    Friend WithEvents Gewmasstab3 As RadioButton
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label5 As Label
End Class
