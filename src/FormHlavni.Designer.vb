<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormHlavni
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
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SystemyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MartingaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DAlembertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VelkyMartingaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AntiMartingaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FibonacciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AntiFibonacciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AntiDAlembertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OscarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DveNahoruDveDoluToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatistikaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrispejteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JazykToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CestinaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SystemyToolStripMenuItem, Me.JazykToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(984, 24)
        Me.MenuStrip1.TabIndex = 1
        '
        'SystemyToolStripMenuItem
        '
        Me.SystemyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MartingaleToolStripMenuItem, Me.DAlembertToolStripMenuItem, Me.VelkyMartingaleToolStripMenuItem, Me.AntiMartingaleToolStripMenuItem, Me.FibonacciToolStripMenuItem, Me.AntiFibonacciToolStripMenuItem, Me.AntiDAlembertToolStripMenuItem, Me.OscarToolStripMenuItem, Me.DveNahoruDveDoluToolStripMenuItem, Me.StatistikaToolStripMenuItem, Me.PrispejteToolStripMenuItem})
        Me.SystemyToolStripMenuItem.Name = "SystemyToolStripMenuItem"
        Me.SystemyToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.SystemyToolStripMenuItem.Text = "Systémy"
        '
        'MartingaleToolStripMenuItem
        '
        Me.MartingaleToolStripMenuItem.Name = "MartingaleToolStripMenuItem"
        Me.MartingaleToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.MartingaleToolStripMenuItem.Text = "Martingale"
        '
        'DAlembertToolStripMenuItem
        '
        Me.DAlembertToolStripMenuItem.Name = "DAlembertToolStripMenuItem"
        Me.DAlembertToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DAlembertToolStripMenuItem.Text = "D'Alembert"
        '
        'VelkyMartingaleToolStripMenuItem
        '
        Me.VelkyMartingaleToolStripMenuItem.Name = "VelkyMartingaleToolStripMenuItem"
        Me.VelkyMartingaleToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.VelkyMartingaleToolStripMenuItem.Text = "Velký Martingale"
        '
        'AntiMartingaleToolStripMenuItem
        '
        Me.AntiMartingaleToolStripMenuItem.Name = "AntiMartingaleToolStripMenuItem"
        Me.AntiMartingaleToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AntiMartingaleToolStripMenuItem.Text = "Anti-Martingale"
        '
        'FibonacciToolStripMenuItem
        '
        Me.FibonacciToolStripMenuItem.Name = "FibonacciToolStripMenuItem"
        Me.FibonacciToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.FibonacciToolStripMenuItem.Text = "Fibonacci"
        '
        'AntiFibonacciToolStripMenuItem
        '
        Me.AntiFibonacciToolStripMenuItem.Name = "AntiFibonacciToolStripMenuItem"
        Me.AntiFibonacciToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AntiFibonacciToolStripMenuItem.Text = "Anti-Fibonacci"
        '
        'AntiDAlembertToolStripMenuItem
        '
        Me.AntiDAlembertToolStripMenuItem.Name = "AntiDAlembertToolStripMenuItem"
        Me.AntiDAlembertToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AntiDAlembertToolStripMenuItem.Text = "Anti-D'Alembert"
        '
        'OscarToolStripMenuItem
        '
        Me.OscarToolStripMenuItem.Name = "OscarToolStripMenuItem"
        Me.OscarToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.OscarToolStripMenuItem.Text = "Oscar"
        '
        'DveNahoruDveDoluToolStripMenuItem
        '
        Me.DveNahoruDveDoluToolStripMenuItem.Name = "DveNahoruDveDoluToolStripMenuItem"
        Me.DveNahoruDveDoluToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DveNahoruDveDoluToolStripMenuItem.Text = "Dvě nahoru dvě dolů"
        '
        'StatistikaToolStripMenuItem
        '
        Me.StatistikaToolStripMenuItem.Name = "StatistikaToolStripMenuItem"
        Me.StatistikaToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.StatistikaToolStripMenuItem.Text = "Statistika"
        '
        'PrispejteToolStripMenuItem
        '
        Me.PrispejteToolStripMenuItem.Name = "PrispejteToolStripMenuItem"
        Me.PrispejteToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PrispejteToolStripMenuItem.Text = "Přispějte"
        '
        'JazykToolStripMenuItem
        '
        Me.JazykToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CestinaToolStripMenuItem, Me.EnglishToolStripMenuItem})
        Me.JazykToolStripMenuItem.Name = "JazykToolStripMenuItem"
        Me.JazykToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.JazykToolStripMenuItem.Text = "Jazyk"
        '
        'CestinaToolStripMenuItem
        '
        Me.CestinaToolStripMenuItem.Name = "CestinaToolStripMenuItem"
        Me.CestinaToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.CestinaToolStripMenuItem.Text = "Čeština"
        '
        'EnglishToolStripMenuItem
        '
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        Me.EnglishToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.EnglishToolStripMenuItem.Text = "English"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 24)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(984, 637)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'FormHlavni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormHlavni"
        Me.Text = "Ruleta"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SystemyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MartingaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DAlembertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VelkyMartingaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AntiMartingaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FibonacciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AntiFibonacciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AntiDAlembertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OscarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DveNahoruDveDoluToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatistikaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrispejteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JazykToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CestinaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
