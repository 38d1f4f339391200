<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.displayBox = New System.Windows.Forms.TextBox()
        Me.ResetButton = New System.Windows.Forms.Button()
        Me.moveButton = New System.Windows.Forms.Button()
        Me.nameX = New System.Windows.Forms.TextBox()
        Me.nameY = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.addButton = New System.Windows.Forms.Button()
        Me.nameBox = New System.Windows.Forms.TextBox()
        Me.delButton = New System.Windows.Forms.Button()
        Me.delBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.statusBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'displayBox
        '
        Me.displayBox.Location = New System.Drawing.Point(243, 12)
        Me.displayBox.Multiline = True
        Me.displayBox.Name = "displayBox"
        Me.displayBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.displayBox.Size = New System.Drawing.Size(155, 226)
        Me.displayBox.TabIndex = 0
        '
        'ResetButton
        '
        Me.ResetButton.Location = New System.Drawing.Point(13, 13)
        Me.ResetButton.Name = "ResetButton"
        Me.ResetButton.Size = New System.Drawing.Size(75, 23)
        Me.ResetButton.TabIndex = 1
        Me.ResetButton.Text = "Reset List"
        Me.ResetButton.UseVisualStyleBackColor = True
        '
        'moveButton
        '
        Me.moveButton.Location = New System.Drawing.Point(13, 43)
        Me.moveButton.Name = "moveButton"
        Me.moveButton.Size = New System.Drawing.Size(75, 23)
        Me.moveButton.TabIndex = 2
        Me.moveButton.Text = "Move Name"
        Me.moveButton.UseVisualStyleBackColor = True
        '
        'nameX
        '
        Me.nameX.Location = New System.Drawing.Point(114, 46)
        Me.nameX.Name = "nameX"
        Me.nameX.Size = New System.Drawing.Size(22, 20)
        Me.nameX.TabIndex = 3
        '
        'nameY
        '
        Me.nameY.Location = New System.Drawing.Point(174, 45)
        Me.nameY.Name = "nameY"
        Me.nameY.Size = New System.Drawing.Size(22, 20)
        Me.nameY.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(94, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "#"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(142, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "to #"
        '
        'addButton
        '
        Me.addButton.Location = New System.Drawing.Point(13, 101)
        Me.addButton.Name = "addButton"
        Me.addButton.Size = New System.Drawing.Size(75, 23)
        Me.addButton.TabIndex = 7
        Me.addButton.Text = "Add Name"
        Me.addButton.UseVisualStyleBackColor = True
        '
        'nameBox
        '
        Me.nameBox.Location = New System.Drawing.Point(97, 103)
        Me.nameBox.Name = "nameBox"
        Me.nameBox.Size = New System.Drawing.Size(100, 20)
        Me.nameBox.TabIndex = 8
        '
        'delButton
        '
        Me.delButton.Location = New System.Drawing.Point(13, 72)
        Me.delButton.Name = "delButton"
        Me.delButton.Size = New System.Drawing.Size(75, 23)
        Me.delButton.TabIndex = 9
        Me.delButton.Text = "Delete"
        Me.delButton.UseVisualStyleBackColor = True
        '
        'delBox
        '
        Me.delBox.Location = New System.Drawing.Point(113, 74)
        Me.delBox.Name = "delBox"
        Me.delBox.Size = New System.Drawing.Size(23, 20)
        Me.delBox.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(94, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "#"
        '
        'statusBox
        '
        Me.statusBox.Location = New System.Drawing.Point(13, 131)
        Me.statusBox.Multiline = True
        Me.statusBox.Name = "statusBox"
        Me.statusBox.Size = New System.Drawing.Size(211, 107)
        Me.statusBox.TabIndex = 12
        Me.statusBox.Text = "It was good meeting you. Thanks again for the interview.  I look forward to your " & _
            "response to my application, and hope to soon be a part of your team. - Jordan Fie" & _
            "lding"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(410, 261)
        Me.Controls.Add(Me.statusBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.delBox)
        Me.Controls.Add(Me.delButton)
        Me.Controls.Add(Me.nameBox)
        Me.Controls.Add(Me.addButton)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nameY)
        Me.Controls.Add(Me.nameX)
        Me.Controls.Add(Me.moveButton)
        Me.Controls.Add(Me.ResetButton)
        Me.Controls.Add(Me.displayBox)
        Me.Name = "Form1"
        Me.Text = "Jordan Fielding - Contoso Applicant Programming Exercise"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents displayBox As System.Windows.Forms.TextBox
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents moveButton As System.Windows.Forms.Button
    Friend WithEvents nameX As System.Windows.Forms.TextBox
    Friend WithEvents nameY As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents addButton As System.Windows.Forms.Button
    Friend WithEvents nameBox As System.Windows.Forms.TextBox
    Friend WithEvents delButton As System.Windows.Forms.Button
    Friend WithEvents delBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents statusBox As System.Windows.Forms.TextBox

End Class
