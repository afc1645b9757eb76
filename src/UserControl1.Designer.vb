<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl1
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
        Me.TextBox_zakladni = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextBox_zakladni
        '
        Me.TextBox_zakladni.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox_zakladni.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_zakladni.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_zakladni.ForeColor = System.Drawing.Color.Black
        Me.TextBox_zakladni.Location = New System.Drawing.Point(37, 44)
        Me.TextBox_zakladni.Multiline = True
        Me.TextBox_zakladni.Name = "TextBox_zakladni"
        Me.TextBox_zakladni.Size = New System.Drawing.Size(103, 89)
        Me.TextBox_zakladni.TabIndex = 12
        Me.TextBox_zakladni.TabStop = False
        Me.TextBox_zakladni.Text = "Černá:" & Global.Microsoft.VisualBasic.ChrW(9) & "49,7%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Červená:" & Global.Microsoft.VisualBasic.ChrW(9) & "47,6%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lichá:" & Global.Microsoft.VisualBasic.ChrW(9) & "46%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sudá:" & Global.Microsoft.VisualBasic.ChrW(9) & "51,3%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1-18:" & Global.Microsoft.VisualBasic.ChrW(9) & "48,7%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "19" & _
            "-36:" & Global.Microsoft.VisualBasic.ChrW(9) & "48,6%"
        Me.TextBox_zakladni.WordWrap = False
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Black
        Me.TextBox3.Location = New System.Drawing.Point(37, 187)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(91, 40)
        Me.TextBox3.TabIndex = 14
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = "1-12:" & Global.Microsoft.VisualBasic.ChrW(9) & "32,7%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "13-24:" & Global.Microsoft.VisualBasic.ChrW(9) & "32,5%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "25-36:" & Global.Microsoft.VisualBasic.ChrW(9) & "32,1%"
        Me.TextBox3.WordWrap = False
        '
        'TextBox4
        '
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.Black
        Me.TextBox4.Location = New System.Drawing.Point(37, 139)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(91, 42)
        Me.TextBox4.TabIndex = 15
        Me.TextBox4.TabStop = False
        Me.TextBox4.Text = "1.:" & Global.Microsoft.VisualBasic.ChrW(9) & "32,1%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2.:" & Global.Microsoft.VisualBasic.ChrW(9) & "32,9%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3.:" & Global.Microsoft.VisualBasic.ChrW(9) & "35%"
        Me.TextBox4.WordWrap = False
        '
        'TextBox5
        '
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.Black
        Me.TextBox5.Location = New System.Drawing.Point(237, 52)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(95, 81)
        Me.TextBox5.TabIndex = 16
        Me.TextBox5.TabStop = False
        Me.TextBox5.Text = "1-6:" & Global.Microsoft.VisualBasic.ChrW(9) & "16,3%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7-12:" & Global.Microsoft.VisualBasic.ChrW(9) & "16,4%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1" & _
            "3-18:" & Global.Microsoft.VisualBasic.ChrW(9) & "16,4%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "19-24:" & Global.Microsoft.VisualBasic.ChrW(9) & "16,1%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "25-30:" & Global.Microsoft.VisualBasic.ChrW(9) & "16,1%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "31-36:" & Global.Microsoft.VisualBasic.ChrW(9) & "16,1%"
        Me.TextBox5.WordWrap = False
        '
        'TextBox6
        '
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.Black
        Me.TextBox6.Location = New System.Drawing.Point(37, 268)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(86, 22)
        Me.TextBox6.TabIndex = 17
        Me.TextBox6.TabStop = False
        Me.TextBox6.Text = "0:" & Global.Microsoft.VisualBasic.ChrW(9) & "2,5%"
        Me.TextBox6.WordWrap = False
        '
        'UserControl1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.barvazelena
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox_zakladni)
        Me.Name = "UserControl1"
        Me.Size = New System.Drawing.Size(361, 320)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox_zakladni As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox

End Class
