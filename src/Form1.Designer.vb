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
        Me.nudMain = New System.Windows.Forms.NumericUpDown()
        Me.l1 = New System.Windows.Forms.Label()
        Me.bSubmit = New System.Windows.Forms.Button()
        Me.bNNumber = New System.Windows.Forms.Button()
        Me.lMadeIt = New System.Windows.Forms.Label()
        Me.lHint = New System.Windows.Forms.Label()
        Me.bSettings = New System.Windows.Forms.Button()
        Me.bTmtn = New System.Windows.Forms.Button()
        CType(Me.nudMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'nudMain
        '
        Me.nudMain.Enabled = False
        Me.nudMain.Location = New System.Drawing.Point(12, 25)
        Me.nudMain.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMain.Name = "nudMain"
        Me.nudMain.Size = New System.Drawing.Size(456, 20)
        Me.nudMain.TabIndex = 1
        Me.nudMain.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'l1
        '
        Me.l1.AutoSize = True
        Me.l1.Location = New System.Drawing.Point(166, 9)
        Me.l1.Name = "l1"
        Me.l1.Size = New System.Drawing.Size(133, 13)
        Me.l1.TabIndex = 2
        Me.l1.Text = "Try and guess my Number!"
        '
        'bSubmit
        '
        Me.bSubmit.Enabled = False
        Me.bSubmit.Location = New System.Drawing.Point(12, 51)
        Me.bSubmit.Name = "bSubmit"
        Me.bSubmit.Size = New System.Drawing.Size(456, 23)
        Me.bSubmit.TabIndex = 3
        Me.bSubmit.Text = "Submit!"
        Me.bSubmit.UseVisualStyleBackColor = True
        '
        'bNNumber
        '
        Me.bNNumber.Location = New System.Drawing.Point(178, 78)
        Me.bNNumber.Name = "bNNumber"
        Me.bNNumber.Size = New System.Drawing.Size(130, 23)
        Me.bNNumber.TabIndex = 4
        Me.bNNumber.Text = "New Number!"
        Me.bNNumber.UseVisualStyleBackColor = True
        '
        'lMadeIt
        '
        Me.lMadeIt.AutoSize = True
        Me.lMadeIt.BackColor = System.Drawing.Color.Black
        Me.lMadeIt.ForeColor = System.Drawing.Color.White
        Me.lMadeIt.Location = New System.Drawing.Point(326, 8)
        Me.lMadeIt.Name = "lMadeIt"
        Me.lMadeIt.Size = New System.Drawing.Size(66, 13)
        Me.lMadeIt.TabIndex = 6
        Me.lMadeIt.Text = "You made it!"
        Me.lMadeIt.Visible = False
        '
        'lHint
        '
        Me.lHint.AutoSize = True
        Me.lHint.Location = New System.Drawing.Point(15, 6)
        Me.lHint.Name = "lHint"
        Me.lHint.Size = New System.Drawing.Size(0, 13)
        Me.lHint.TabIndex = 7
        '
        'bSettings
        '
        Me.bSettings.Location = New System.Drawing.Point(12, 78)
        Me.bSettings.Name = "bSettings"
        Me.bSettings.Size = New System.Drawing.Size(109, 23)
        Me.bSettings.TabIndex = 8
        Me.bSettings.Text = "Settings"
        Me.bSettings.UseVisualStyleBackColor = True
        '
        'bTmtn
        '
        Me.bTmtn.Enabled = False
        Me.bTmtn.Location = New System.Drawing.Point(360, 78)
        Me.bTmtn.Name = "bTmtn"
        Me.bTmtn.Size = New System.Drawing.Size(108, 23)
        Me.bTmtn.TabIndex = 9
        Me.bTmtn.Text = "Tell me the number!"
        Me.bTmtn.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 111)
        Me.Controls.Add(Me.bTmtn)
        Me.Controls.Add(Me.bSettings)
        Me.Controls.Add(Me.lHint)
        Me.Controls.Add(Me.lMadeIt)
        Me.Controls.Add(Me.bNNumber)
        Me.Controls.Add(Me.bSubmit)
        Me.Controls.Add(Me.l1)
        Me.Controls.Add(Me.nudMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.ShowIcon = False
        Me.Text = "Guessing Game"
        CType(Me.nudMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents l1 As Label
    Friend WithEvents bSubmit As Button
    Friend WithEvents bNNumber As Button
    Friend WithEvents lMadeIt As Label
    Friend WithEvents bSettings As Button
    Friend WithEvents bTmtn As Button
    Public WithEvents nudMain As NumericUpDown
    Public WithEvents lHint As Label
End Class
