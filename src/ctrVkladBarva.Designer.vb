<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrVkladBarva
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
        Me.LabelCaraHorni = New System.Windows.Forms.Label()
        Me.LabelCaraVpravoTenka = New System.Windows.Forms.Label()
        Me.LabelCaraSpodni = New System.Windows.Forms.Label()
        Me.LabelCaraVlevoTenka = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.LabelNadpisVklad = New System.Windows.Forms.Label()
        Me.LabelVklad = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LabelCaraHorni
        '
        Me.LabelCaraHorni.BackColor = System.Drawing.Color.Gray
        Me.LabelCaraHorni.Location = New System.Drawing.Point(1, 0)
        Me.LabelCaraHorni.Name = "LabelCaraHorni"
        Me.LabelCaraHorni.Size = New System.Drawing.Size(160, 1)
        Me.LabelCaraHorni.TabIndex = 4
        '
        'LabelCaraVpravoTenka
        '
        Me.LabelCaraVpravoTenka.BackColor = System.Drawing.Color.Gray
        Me.LabelCaraVpravoTenka.Location = New System.Drawing.Point(159, 0)
        Me.LabelCaraVpravoTenka.Name = "LabelCaraVpravoTenka"
        Me.LabelCaraVpravoTenka.Size = New System.Drawing.Size(1, 50)
        Me.LabelCaraVpravoTenka.TabIndex = 3
        '
        'LabelCaraSpodni
        '
        Me.LabelCaraSpodni.BackColor = System.Drawing.Color.Gray
        Me.LabelCaraSpodni.Location = New System.Drawing.Point(0, 49)
        Me.LabelCaraSpodni.Name = "LabelCaraSpodni"
        Me.LabelCaraSpodni.Size = New System.Drawing.Size(160, 1)
        Me.LabelCaraSpodni.TabIndex = 2
        '
        'LabelCaraVlevoTenka
        '
        Me.LabelCaraVlevoTenka.BackColor = System.Drawing.Color.Gray
        Me.LabelCaraVlevoTenka.Location = New System.Drawing.Point(0, 0)
        Me.LabelCaraVlevoTenka.Name = "LabelCaraVlevoTenka"
        Me.LabelCaraVlevoTenka.Size = New System.Drawing.Size(1, 50)
        Me.LabelCaraVlevoTenka.TabIndex = 1
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Red
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label38.Location = New System.Drawing.Point(0, 21)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(160, 2)
        Me.Label38.TabIndex = 0
        '
        'LabelNadpisVklad
        '
        Me.LabelNadpisVklad.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelNadpisVklad.Location = New System.Drawing.Point(16, 3)
        Me.LabelNadpisVklad.Name = "LabelNadpisVklad"
        Me.LabelNadpisVklad.Size = New System.Drawing.Size(38, 13)
        Me.LabelNadpisVklad.TabIndex = 0
        Me.LabelNadpisVklad.Text = "Vklad"
        Me.LabelNadpisVklad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelVklad
        '
        Me.LabelVklad.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelVklad.Location = New System.Drawing.Point(5, 25)
        Me.LabelVklad.Name = "LabelVklad"
        Me.LabelVklad.Size = New System.Drawing.Size(150, 21)
        Me.LabelVklad.TabIndex = 0
        Me.LabelVklad.Text = "150 000,1"
        Me.LabelVklad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ctrVkladBarva
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.LabelNadpisVklad)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.LabelCaraSpodni)
        Me.Controls.Add(Me.LabelCaraVpravoTenka)
        Me.Controls.Add(Me.LabelCaraHorni)
        Me.Controls.Add(Me.LabelCaraVlevoTenka)
        Me.Controls.Add(Me.LabelVklad)
        Me.Name = "ctrVkladBarva"
        Me.Size = New System.Drawing.Size(160, 50)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelCaraHorni As System.Windows.Forms.Label
    Friend WithEvents LabelCaraVpravoTenka As System.Windows.Forms.Label
    Friend WithEvents LabelCaraSpodni As System.Windows.Forms.Label
    Friend WithEvents LabelCaraVlevoTenka As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents LabelNadpisVklad As System.Windows.Forms.Label
    Friend WithEvents LabelVklad As System.Windows.Forms.Label

End Class
