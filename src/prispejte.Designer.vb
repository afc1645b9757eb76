<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prispejte
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LinkLabel_Expekt = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel_Betcris = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel_Diamond = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel_Bet365 = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Button1.Location = New System.Drawing.Point(6, 291)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(169, 21)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "Zavřít"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'LinkLabel_Expekt
        '
        Me.LinkLabel_Expekt.AutoSize = True
        Me.LinkLabel_Expekt.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel_Expekt.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel_Expekt.Location = New System.Drawing.Point(13, 183)
        Me.LinkLabel_Expekt.Name = "LinkLabel_Expekt"
        Me.LinkLabel_Expekt.Size = New System.Drawing.Size(84, 23)
        Me.LinkLabel_Expekt.TabIndex = 21
        Me.LinkLabel_Expekt.TabStop = True
        Me.LinkLabel_Expekt.Text = "Expekt"
        '
        'LinkLabel_Betcris
        '
        Me.LinkLabel_Betcris.AutoSize = True
        Me.LinkLabel_Betcris.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel_Betcris.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel_Betcris.Location = New System.Drawing.Point(96, 188)
        Me.LinkLabel_Betcris.Name = "LinkLabel_Betcris"
        Me.LinkLabel_Betcris.Size = New System.Drawing.Size(75, 18)
        Me.LinkLabel_Betcris.TabIndex = 21
        Me.LinkLabel_Betcris.TabStop = True
        Me.LinkLabel_Betcris.Text = "BetCRIS"
        '
        'LinkLabel_Diamond
        '
        Me.LinkLabel_Diamond.AutoSize = True
        Me.LinkLabel_Diamond.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel_Diamond.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LinkLabel_Diamond.Location = New System.Drawing.Point(15, 219)
        Me.LinkLabel_Diamond.Name = "LinkLabel_Diamond"
        Me.LinkLabel_Diamond.Size = New System.Drawing.Size(153, 17)
        Me.LinkLabel_Diamond.TabIndex = 21
        Me.LinkLabel_Diamond.TabStop = True
        Me.LinkLabel_Diamond.Text = "DiamondSportsbook"
        '
        'LinkLabel_Bet365
        '
        Me.LinkLabel_Bet365.AutoSize = True
        Me.LinkLabel_Bet365.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel_Bet365.Font = New System.Drawing.Font("Verdana", 17.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel_Bet365.Location = New System.Drawing.Point(38, 246)
        Me.LinkLabel_Bet365.Name = "LinkLabel_Bet365"
        Me.LinkLabel_Bet365.Size = New System.Drawing.Size(103, 28)
        Me.LinkLabel_Bet365.TabIndex = 21
        Me.LinkLabel_Bet365.TabStop = True
        Me.LinkLabel_Bet365.Text = "Bet365"
        '
        'prispejte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.barvacervenaPrispejte
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.LinkLabel_Diamond)
        Me.Controls.Add(Me.LinkLabel_Betcris)
        Me.Controls.Add(Me.LinkLabel_Bet365)
        Me.Controls.Add(Me.LinkLabel_Expekt)
        Me.Controls.Add(Me.Button1)
        Me.Name = "prispejte"
        Me.Size = New System.Drawing.Size(180, 320)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel_Expekt As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_Betcris As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_Diamond As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_Bet365 As System.Windows.Forms.LinkLabel

End Class
