<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Addheal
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.weapde = New System.Windows.Forms.NumericUpDown()
        Me.weaammo = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lifesteal = New System.Windows.Forms.NumericUpDown()
        CType(Me.weapde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.weaammo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lifesteal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'nam
        '
        Me.nam.Location = New System.Drawing.Point(107, 85)
        Me.nam.Name = "nam"
        Me.nam.Size = New System.Drawing.Size(120, 20)
        Me.nam.TabIndex = 37
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(21, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 13)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "name setup"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(107, 111)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 35
        Me.Button2.Text = "close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 111)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 34
        Me.Button1.Text = "save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 13)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "tool decay"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "ammo"
        '
        'weapde
        '
        Me.weapde.DecimalPlaces = 5
        Me.weapde.Increment = New Decimal(New Integer() {1, 0, 0, 327680})
        Me.weapde.Location = New System.Drawing.Point(107, 33)
        Me.weapde.Name = "weapde"
        Me.weapde.Size = New System.Drawing.Size(120, 20)
        Me.weapde.TabIndex = 31
        '
        'weaammo
        '
        Me.weaammo.DecimalPlaces = 4
        Me.weaammo.Increment = New Decimal(New Integer() {1, 0, 0, 262144})
        Me.weaammo.Location = New System.Drawing.Point(107, 7)
        Me.weaammo.Name = "weaammo"
        Me.weaammo.Size = New System.Drawing.Size(120, 20)
        Me.weaammo.TabIndex = 30
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(21, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "lifesteal max"
        '
        'lifesteal
        '
        Me.lifesteal.Location = New System.Drawing.Point(107, 59)
        Me.lifesteal.Name = "lifesteal"
        Me.lifesteal.Size = New System.Drawing.Size(120, 20)
        Me.lifesteal.TabIndex = 38
        '
        'Addheal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(236, 151)
        Me.Controls.Add(Me.lifesteal)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.nam)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.weapde)
        Me.Controls.Add(Me.weaammo)
        Me.Name = "Addheal"
        Me.Text = "addheal"
        CType(Me.weapde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.weaammo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lifesteal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents nam As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents weapde As NumericUpDown
    Friend WithEvents weaammo As NumericUpDown
    Friend WithEvents Label3 As Label
    Friend WithEvents lifesteal As NumericUpDown
End Class
