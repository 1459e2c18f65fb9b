<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Splash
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
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.RegName = New System.Windows.Forms.Label
        Me.LicNum = New System.Windows.Forms.Label
        Me.MemNum = New System.Windows.Forms.Label
        Me.Filer = New System.Windows.Forms.Label
        Me.Splash_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(476, 50)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Trivia Monster"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 110)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(476, 22)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Loading, please wait..."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RegName
        '
        Me.RegName.Location = New System.Drawing.Point(12, 160)
        Me.RegName.Name = "RegName"
        Me.RegName.Size = New System.Drawing.Size(95, 20)
        Me.RegName.TabIndex = 2
        Me.RegName.Text = "Unregistered"
        Me.RegName.Visible = False
        '
        'LicNum
        '
        Me.LicNum.Location = New System.Drawing.Point(113, 160)
        Me.LicNum.Name = "LicNum"
        Me.LicNum.Size = New System.Drawing.Size(95, 20)
        Me.LicNum.TabIndex = 3
        Me.LicNum.Text = "None"
        Me.LicNum.Visible = False
        '
        'MemNum
        '
        Me.MemNum.Location = New System.Drawing.Point(214, 160)
        Me.MemNum.Name = "MemNum"
        Me.MemNum.Size = New System.Drawing.Size(95, 20)
        Me.MemNum.TabIndex = 4
        Me.MemNum.Text = "None"
        Me.MemNum.Visible = False
        '
        'Filer
        '
        Me.Filer.Location = New System.Drawing.Point(315, 160)
        Me.Filer.Name = "Filer"
        Me.Filer.Size = New System.Drawing.Size(95, 20)
        Me.Filer.TabIndex = 5
        Me.Filer.Text = "None"
        Me.Filer.Visible = False
        '
        'Splash_Timer
        '
        Me.Splash_Timer.Enabled = True
        Me.Splash_Timer.Interval = 2000
        '
        'Splash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(500, 200)
        Me.Controls.Add(Me.Filer)
        Me.Controls.Add(Me.MemNum)
        Me.Controls.Add(Me.LicNum)
        Me.Controls.Add(Me.RegName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.Lime
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Splash"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Trivia Monster"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RegName As System.Windows.Forms.Label
    Friend WithEvents LicNum As System.Windows.Forms.Label
    Friend WithEvents MemNum As System.Windows.Forms.Label
    Friend WithEvents Filer As System.Windows.Forms.Label
    Friend WithEvents Splash_Timer As System.Windows.Forms.Timer
End Class
