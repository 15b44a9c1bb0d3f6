<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblDemo = New System.Windows.Forms.Label()
        Me.lblGarrenor = New System.Windows.Forms.LinkLabel()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.lblDemoOver = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(314, 37)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Example Vendor Soft"
        '
        'lblDemo
        '
        Me.lblDemo.AutoSize = True
        Me.lblDemo.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDemo.Location = New System.Drawing.Point(21, 72)
        Me.lblDemo.Name = "lblDemo"
        Me.lblDemo.Size = New System.Drawing.Size(192, 37)
        Me.lblDemo.TabIndex = 1
        Me.lblDemo.Text = "Demo Copy"
        '
        'lblGarrenor
        '
        Me.lblGarrenor.AutoSize = True
        Me.lblGarrenor.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGarrenor.Location = New System.Drawing.Point(84, 212)
        Me.lblGarrenor.Name = "lblGarrenor"
        Me.lblGarrenor.Size = New System.Drawing.Size(195, 18)
        Me.lblGarrenor.TabIndex = 5
        Me.lblGarrenor.TabStop = True
        Me.lblGarrenor.Text = "www.vendorsoft.example"
        '
        'lblDetail
        '
        Me.lblDetail.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDetail.Location = New System.Drawing.Point(28, 127)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(307, 82)
        Me.lblDetail.TabIndex = 6
        '
        'lblDemoOver
        '
        Me.lblDemoOver.AutoSize = True
        Me.lblDemoOver.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDemoOver.ForeColor = System.Drawing.Color.Red
        Me.lblDemoOver.Location = New System.Drawing.Point(128, 13)
        Me.lblDemoOver.Name = "lblDemoOver"
        Me.lblDemoOver.Size = New System.Drawing.Size(100, 18)
        Me.lblDemoOver.TabIndex = 7
        Me.lblDemoOver.Text = "DEMO OVER"
        Me.lblDemoOver.Visible = False
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(352, 239)
        Me.Controls.Add(Me.lblDemoOver)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.lblGarrenor)
        Me.Controls.Add(Me.lblDemo)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Your School Software (Example-4)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblDemo As System.Windows.Forms.Label
    Friend WithEvents lblGarrenor As System.Windows.Forms.LinkLabel
    Friend WithEvents lblDetail As System.Windows.Forms.Label
    Friend WithEvents lblDemoOver As System.Windows.Forms.Label
End Class
