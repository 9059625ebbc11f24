<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Temalar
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
        Me.Varsayılan = New System.Windows.Forms.Button()
        Me.Yeşil = New System.Windows.Forms.Button()
        Me.Gri = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Varsayılan
        '
        Me.Varsayılan.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Varsayılan.Location = New System.Drawing.Point(25, 25)
        Me.Varsayılan.Name = "Varsayılan"
        Me.Varsayılan.Size = New System.Drawing.Size(180, 43)
        Me.Varsayılan.TabIndex = 0
        Me.Varsayılan.Text = "Varsayılan"
        Me.Varsayılan.UseVisualStyleBackColor = True
        '
        'Yeşil
        '
        Me.Yeşil.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Yeşil.Location = New System.Drawing.Point(25, 80)
        Me.Yeşil.Name = "Yeşil"
        Me.Yeşil.Size = New System.Drawing.Size(180, 43)
        Me.Yeşil.TabIndex = 1
        Me.Yeşil.Text = "Yeşil"
        Me.Yeşil.UseVisualStyleBackColor = True
        '
        'Gri
        '
        Me.Gri.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Gri.Location = New System.Drawing.Point(25, 135)
        Me.Gri.Name = "Gri"
        Me.Gri.Size = New System.Drawing.Size(180, 43)
        Me.Gri.TabIndex = 2
        Me.Gri.Text = "Gri"
        Me.Gri.UseVisualStyleBackColor = True
        '
        'Temalar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(230, 203)
        Me.Controls.Add(Me.Varsayılan)
        Me.Controls.Add(Me.Yeşil)
        Me.Controls.Add(Me.Gri)
        Me.Name = "Temalar"
        Me.Text = "Temalar"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Varsayılan As Button
    Friend WithEvents Yeşil As Button
    Friend WithEvents Gri As Button
End Class
