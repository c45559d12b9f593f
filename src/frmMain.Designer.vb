<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.btnDice1 = New System.Windows.Forms.Button()
        Me.btnDice2 = New System.Windows.Forms.Button()
        Me.btnAbout = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnDice1
        '
        Me.btnDice1.Location = New System.Drawing.Point(12, 12)
        Me.btnDice1.Name = "btnDice1"
        Me.btnDice1.Size = New System.Drawing.Size(90, 30)
        Me.btnDice1.TabIndex = 0
        Me.btnDice1.Text = "Dice ( 1)"
        Me.btnDice1.UseVisualStyleBackColor = True
        '
        'btnDice2
        '
        Me.btnDice2.Location = New System.Drawing.Point(108, 12)
        Me.btnDice2.Name = "btnDice2"
        Me.btnDice2.Size = New System.Drawing.Size(90, 30)
        Me.btnDice2.TabIndex = 1
        Me.btnDice2.Text = "Dice ( 2)"
        Me.btnDice2.UseVisualStyleBackColor = True
        '
        'btnAbout
        '
        Me.btnAbout.Location = New System.Drawing.Point(204, 12)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(90, 30)
        Me.btnAbout.TabIndex = 2
        Me.btnAbout.Text = "About"
        Me.btnAbout.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(306, 54)
        Me.Controls.Add(Me.btnAbout)
        Me.Controls.Add(Me.btnDice2)
        Me.Controls.Add(Me.btnDice1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmMain"
        Me.Text = "Warhammer 40k Dice Simulator"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnDice1 As System.Windows.Forms.Button
    Friend WithEvents btnDice2 As System.Windows.Forms.Button
    Friend WithEvents btnAbout As System.Windows.Forms.Button
End Class
