<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.l1 = New System.Windows.Forms.Label()
        Me.nudMinNumber = New System.Windows.Forms.NumericUpDown()
        Me.l2 = New System.Windows.Forms.Label()
        Me.nudMaxNumber = New System.Windows.Forms.NumericUpDown()
        Me.bSave = New System.Windows.Forms.Button()
        CType(Me.nudMinNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'l1
        '
        Me.l1.AutoSize = True
        Me.l1.Location = New System.Drawing.Point(12, 9)
        Me.l1.Name = "l1"
        Me.l1.Size = New System.Drawing.Size(113, 13)
        Me.l1.TabIndex = 0
        Me.l1.Text = "Create a Number from:"
        '
        'nudMinNumber
        '
        Me.nudMinNumber.Location = New System.Drawing.Point(13, 26)
        Me.nudMinNumber.Maximum = New Decimal(New Integer() {995, 0, 0, 0})
        Me.nudMinNumber.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMinNumber.Name = "nudMinNumber"
        Me.nudMinNumber.Size = New System.Drawing.Size(112, 20)
        Me.nudMinNumber.TabIndex = 1
        Me.nudMinNumber.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'l2
        '
        Me.l2.AutoSize = True
        Me.l2.Location = New System.Drawing.Point(131, 28)
        Me.l2.Name = "l2"
        Me.l2.Size = New System.Drawing.Size(16, 13)
        Me.l2.TabIndex = 2
        Me.l2.Text = "to"
        '
        'nudMaxNumber
        '
        Me.nudMaxNumber.Location = New System.Drawing.Point(154, 26)
        Me.nudMaxNumber.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudMaxNumber.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudMaxNumber.Name = "nudMaxNumber"
        Me.nudMaxNumber.Size = New System.Drawing.Size(120, 20)
        Me.nudMaxNumber.TabIndex = 3
        Me.nudMaxNumber.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'bSave
        '
        Me.bSave.Location = New System.Drawing.Point(15, 52)
        Me.bSave.Name = "bSave"
        Me.bSave.Size = New System.Drawing.Size(257, 20)
        Me.bSave.TabIndex = 4
        Me.bSave.Text = "Save!"
        Me.bSave.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 84)
        Me.Controls.Add(Me.bSave)
        Me.Controls.Add(Me.nudMaxNumber)
        Me.Controls.Add(Me.l2)
        Me.Controls.Add(Me.nudMinNumber)
        Me.Controls.Add(Me.l1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Settings"
        CType(Me.nudMinNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMaxNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents l1 As Label
    Friend WithEvents nudMinNumber As NumericUpDown
    Friend WithEvents l2 As Label
    Friend WithEvents nudMaxNumber As NumericUpDown
    Friend WithEvents bSave As Button
End Class
