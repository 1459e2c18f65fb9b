<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Maxed_Out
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.OK_Butt = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(360, 60)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "There are no questions left in this category. Please select another category."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OK_Butt
        '
        Me.OK_Butt.BackColor = System.Drawing.Color.LightGray
        Me.OK_Butt.ForeColor = System.Drawing.Color.Black
        Me.OK_Butt.Location = New System.Drawing.Point(152, 80)
        Me.OK_Butt.Name = "OK_Butt"
        Me.OK_Butt.Size = New System.Drawing.Size(80, 27)
        Me.OK_Butt.TabIndex = 1
        Me.OK_Butt.Text = "OK"
        Me.OK_Butt.UseVisualStyleBackColor = False
        '
        'Maxed_Out
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(384, 119)
        Me.Controls.Add(Me.OK_Butt)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.Lime
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Maxed_Out"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Category Maxed Out"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OK_Butt As System.Windows.Forms.Button
End Class
