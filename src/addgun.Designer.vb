<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class addgun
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
        Me.weaammo = New System.Windows.Forms.NumericUpDown()
        Me.weapde = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.nam = New System.Windows.Forms.TextBox()
        CType(Me.weaammo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.weapde, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'weaammo
        '
        Me.weaammo.DecimalPlaces = 4
        Me.weaammo.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.weaammo.Location = New System.Drawing.Point(112, 12)
        Me.weaammo.Name = "weaammo"
        Me.weaammo.Size = New System.Drawing.Size(120, 20)
        Me.weaammo.TabIndex = 0
        '
        'weapde
        '
        Me.weapde.DecimalPlaces = 5
        Me.weapde.Increment = New Decimal(New Integer() {1, 0, 0, 327680})
        Me.weapde.Location = New System.Drawing.Point(112, 38)
        Me.weapde.Name = "weapde"
        Me.weapde.Size = New System.Drawing.Size(120, 20)
        Me.weapde.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "weapon ammo"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "weapon decay"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(13, 90)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(112, 90)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 17
        Me.Button2.Text = "close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(26, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "name setup"
        '
        'nam
        '
        Me.nam.Location = New System.Drawing.Point(112, 64)
        Me.nam.Name = "nam"
        Me.nam.Size = New System.Drawing.Size(120, 20)
        Me.nam.TabIndex = 19
        '
        'addgun
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(254, 128)
        Me.Controls.Add(Me.nam)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.weapde)
        Me.Controls.Add(Me.weaammo)
        Me.Name = "addgun"
        Me.Text = "add setup"
        CType(Me.weaammo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.weapde, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents weaammo As NumericUpDown
    Friend WithEvents weapde As NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents nam As TextBox
End Class
