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
        Me.lblFN = New System.Windows.Forms.Label()
        Me.lblLN = New System.Windows.Forms.Label()
        Me.lblWN = New System.Windows.Forms.Label()
        Me.lblDisplay = New System.Windows.Forms.Label()
        Me.cmdCombine = New System.Windows.Forms.Button()
        Me.txtFN = New System.Windows.Forms.TextBox()
        Me.txtLN = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'lblFN
        '
        Me.lblFN.AutoSize = True
        Me.lblFN.Location = New System.Drawing.Point(13, 46)
        Me.lblFN.Name = "lblFN"
        Me.lblFN.Size = New System.Drawing.Size(57, 13)
        Me.lblFN.TabIndex = 0
        Me.lblFN.Text = "First Name"
        '
        'lblLN
        '
        Me.lblLN.AutoSize = True
        Me.lblLN.Location = New System.Drawing.Point(12, 87)
        Me.lblLN.Name = "lblLN"
        Me.lblLN.Size = New System.Drawing.Size(58, 13)
        Me.lblLN.TabIndex = 1
        Me.lblLN.Text = "Last Name"
        '
        'lblWN
        '
        Me.lblWN.AutoSize = True
        Me.lblWN.Location = New System.Drawing.Point(12, 153)
        Me.lblWN.Name = "lblWN"
        Me.lblWN.Size = New System.Drawing.Size(69, 13)
        Me.lblWN.TabIndex = 2
        Me.lblWN.Text = "Whole Name"
        '
        'lblDisplay
        '
        Me.lblDisplay.BackColor = System.Drawing.Color.White
        Me.lblDisplay.Location = New System.Drawing.Point(113, 153)
        Me.lblDisplay.Name = "lblDisplay"
        Me.lblDisplay.Size = New System.Drawing.Size(100, 23)
        Me.lblDisplay.TabIndex = 3
        Me.lblDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdCombine
        '
        Me.cmdCombine.Location = New System.Drawing.Point(15, 116)
        Me.cmdCombine.Name = "cmdCombine"
        Me.cmdCombine.Size = New System.Drawing.Size(75, 23)
        Me.cmdCombine.TabIndex = 4
        Me.cmdCombine.Text = "&Combine"
        Me.cmdCombine.UseVisualStyleBackColor = True
        '
        'txtFN
        '
        Me.txtFN.Location = New System.Drawing.Point(113, 39)
        Me.txtFN.Name = "txtFN"
        Me.txtFN.Size = New System.Drawing.Size(100, 20)
        Me.txtFN.TabIndex = 5
        '
        'txtLN
        '
        Me.txtLN.Location = New System.Drawing.Point(113, 80)
        Me.txtLN.Name = "txtLN"
        Me.txtLN.Size = New System.Drawing.Size(100, 20)
        Me.txtLN.TabIndex = 6
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(283, 210)
        Me.Controls.Add(Me.txtLN)
        Me.Controls.Add(Me.txtFN)
        Me.Controls.Add(Me.cmdCombine)
        Me.Controls.Add(Me.lblDisplay)
        Me.Controls.Add(Me.lblWN)
        Me.Controls.Add(Me.lblLN)
        Me.Controls.Add(Me.lblFN)
        Me.Name = "Form1"
        Me.Text = "Concatination"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFN As System.Windows.Forms.Label
    Friend WithEvents lblLN As System.Windows.Forms.Label
    Friend WithEvents lblWN As System.Windows.Forms.Label
    Friend WithEvents lblDisplay As System.Windows.Forms.Label
    Friend WithEvents cmdCombine As System.Windows.Forms.Button
    Friend WithEvents txtFN As System.Windows.Forms.TextBox
    Friend WithEvents txtLN As System.Windows.Forms.TextBox

End Class
