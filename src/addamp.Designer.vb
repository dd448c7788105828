<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Addamp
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
        Me.nam = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ampde = New System.Windows.Forms.NumericUpDown()
        Me.appammo = New System.Windows.Forms.NumericUpDown()
        CType(Me.ampde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.appammo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'nam
        '
        Me.nam.Location = New System.Drawing.Point(112, 59)
        Me.nam.Name = "nam"
        Me.nam.Size = New System.Drawing.Size(120, 20)
        Me.nam.TabIndex = 27
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 62)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 13)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "name setup"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(112, 85)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 25
        Me.Button2.Text = "close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(13, 85)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 24
        Me.Button1.Text = "save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "amp decay"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "amp ammo"
        '
        'ampde
        '
        Me.ampde.DecimalPlaces = 5
        Me.ampde.Increment = New Decimal(New Integer() {1, 0, 0, 327680})
        Me.ampde.Location = New System.Drawing.Point(112, 33)
        Me.ampde.Name = "ampde"
        Me.ampde.Size = New System.Drawing.Size(120, 20)
        Me.ampde.TabIndex = 21
        '
        'appammo
        '
        Me.appammo.DecimalPlaces = 4
        Me.appammo.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.appammo.Location = New System.Drawing.Point(112, 7)
        Me.appammo.Name = "appammo"
        Me.appammo.Size = New System.Drawing.Size(120, 20)
        Me.appammo.TabIndex = 20
        '
        'addamp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(259, 133)
        Me.Controls.Add(Me.nam)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ampde)
        Me.Controls.Add(Me.appammo)
        Me.Name = "addamp"
        Me.Text = "Form2"
        CType(Me.ampde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.appammo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents nam As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents ampde As NumericUpDown
    Friend WithEvents appammo As NumericUpDown
End Class
