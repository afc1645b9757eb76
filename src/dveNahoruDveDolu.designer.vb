<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dveNahoruDveDolu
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
        Me.components = New System.ComponentModel.Container
        Me.LabelVsaditKolik = New System.Windows.Forms.Label
        Me.LabelTypSazeni = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label5 = New System.Windows.Forms.Label
        Me.LabelCelkovyProfit = New System.Windows.Forms.Label
        Me.LabelSerieProfit = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabelSerie = New System.Windows.Forms.Label
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.NumericUpDown_prvni_sazka = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.NumericUpDown_kolik_serii = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.RadioButton_cerna = New System.Windows.Forms.RadioButton
        Me.RadioButton_cervena = New System.Windows.Forms.RadioButton
        Me.RadioButton_licha = New System.Windows.Forms.RadioButton
        Me.RadioButton_suda = New System.Windows.Forms.RadioButton
        Me.RadioButton_nizka = New System.Windows.Forms.RadioButton
        Me.RadioButton_vysoka = New System.Windows.Forms.RadioButton
        Me.LabelSystem = New System.Windows.Forms.Label
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ČernáToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ČervenáToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LicháToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SudáToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NízkáToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VysokáToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.VynulujToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.NumericUpDown_prvni_sazka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_kolik_serii, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelVsaditKolik
        '
        Me.LabelVsaditKolik.BackColor = System.Drawing.Color.Transparent
        Me.LabelVsaditKolik.Font = New System.Drawing.Font("Tahoma", 22.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelVsaditKolik.ForeColor = System.Drawing.Color.Black
        Me.LabelVsaditKolik.Location = New System.Drawing.Point(7, 61)
        Me.LabelVsaditKolik.Name = "LabelVsaditKolik"
        Me.LabelVsaditKolik.Size = New System.Drawing.Size(170, 36)
        Me.LabelVsaditKolik.TabIndex = 8
        Me.LabelVsaditKolik.Text = "10 000"
        Me.LabelVsaditKolik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTypSazeni
        '
        Me.LabelTypSazeni.BackColor = System.Drawing.Color.Transparent
        Me.LabelTypSazeni.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelTypSazeni.Location = New System.Drawing.Point(7, 40)
        Me.LabelTypSazeni.Name = "LabelTypSazeni"
        Me.LabelTypSazeni.Size = New System.Drawing.Size(170, 22)
        Me.LabelTypSazeni.TabIndex = 7
        Me.LabelTypSazeni.Text = "Černá"
        Me.LabelTypSazeni.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(4, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 27)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Profit v sérii:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelCelkovyProfit, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelSerieProfit, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelSerie, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(7, 101)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33233!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33533!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33233!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(170, 91)
        Me.TableLayoutPanel1.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(4, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 29)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Celk. zisk:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCelkovyProfit
        '
        Me.LabelCelkovyProfit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelCelkovyProfit.BackColor = System.Drawing.Color.Transparent
        Me.LabelCelkovyProfit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelCelkovyProfit.ForeColor = System.Drawing.Color.Black
        Me.LabelCelkovyProfit.Location = New System.Drawing.Point(90, 62)
        Me.LabelCelkovyProfit.Name = "LabelCelkovyProfit"
        Me.LabelCelkovyProfit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LabelCelkovyProfit.Size = New System.Drawing.Size(73, 24)
        Me.LabelCelkovyProfit.TabIndex = 4
        Me.LabelCelkovyProfit.Text = "-1150"
        Me.LabelCelkovyProfit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSerieProfit
        '
        Me.LabelSerieProfit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelSerieProfit.BackColor = System.Drawing.Color.Transparent
        Me.LabelSerieProfit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelSerieProfit.ForeColor = System.Drawing.Color.Black
        Me.LabelSerieProfit.Location = New System.Drawing.Point(90, 32)
        Me.LabelSerieProfit.Name = "LabelSerieProfit"
        Me.LabelSerieProfit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LabelSerieProfit.Size = New System.Drawing.Size(73, 24)
        Me.LabelSerieProfit.TabIndex = 4
        Me.LabelSerieProfit.Text = "-1 150"
        Me.LabelSerieProfit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(4, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 25)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Hraná série:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSerie
        '
        Me.LabelSerie.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelSerie.BackColor = System.Drawing.Color.Transparent
        Me.LabelSerie.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelSerie.ForeColor = System.Drawing.Color.Black
        Me.LabelSerie.Location = New System.Drawing.Point(90, 3)
        Me.LabelSerie.Name = "LabelSerie"
        Me.LabelSerie.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LabelSerie.Size = New System.Drawing.Size(73, 24)
        Me.LabelSerie.TabIndex = 4
        Me.LabelSerie.Text = "5"
        Me.LabelSerie.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.NumericUpDown_prvni_sazka, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label8, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.NumericUpDown_kolik_serii, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label7, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButton_cerna, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButton_cervena, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButton_licha, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButton_suda, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButton_nizka, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButton_vysoka, 1, 2)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(-1, 195)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.Padding = New System.Windows.Forms.Padding(5)
        Me.TableLayoutPanel3.RowCount = 5
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(182, 126)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'NumericUpDown_prvni_sazka
        '
        Me.NumericUpDown_prvni_sazka.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumericUpDown_prvni_sazka.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown_prvni_sazka.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown_prvni_sazka.Location = New System.Drawing.Point(100, 100)
        Me.NumericUpDown_prvni_sazka.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown_prvni_sazka.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_prvni_sazka.Name = "NumericUpDown_prvni_sazka"
        Me.NumericUpDown_prvni_sazka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_prvni_sazka.Size = New System.Drawing.Size(67, 20)
        Me.NumericUpDown_prvni_sazka.TabIndex = 100
        Me.NumericUpDown_prvni_sazka.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_prvni_sazka.ThousandsSeparator = True
        Me.NumericUpDown_prvni_sazka.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(15, 102)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "První sázka:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown_kolik_serii
        '
        Me.NumericUpDown_kolik_serii.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumericUpDown_kolik_serii.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown_kolik_serii.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown_kolik_serii.Location = New System.Drawing.Point(100, 74)
        Me.NumericUpDown_kolik_serii.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown_kolik_serii.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown_kolik_serii.Name = "NumericUpDown_kolik_serii"
        Me.NumericUpDown_kolik_serii.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDown_kolik_serii.Size = New System.Drawing.Size(67, 20)
        Me.NumericUpDown_kolik_serii.TabIndex = 5
        Me.NumericUpDown_kolik_serii.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_kolik_serii.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(21, 77)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Kolik sérií:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_cerna
        '
        Me.RadioButton_cerna.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.RadioButton_cerna.AutoSize = True
        Me.RadioButton_cerna.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButton_cerna.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_cerna.Location = New System.Drawing.Point(8, 8)
        Me.RadioButton_cerna.Name = "RadioButton_cerna"
        Me.RadioButton_cerna.Size = New System.Drawing.Size(54, 16)
        Me.RadioButton_cerna.TabIndex = 1
        Me.RadioButton_cerna.TabStop = True
        Me.RadioButton_cerna.Text = "Černá"
        Me.RadioButton_cerna.UseVisualStyleBackColor = True
        '
        'RadioButton_cervena
        '
        Me.RadioButton_cervena.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.RadioButton_cervena.AutoSize = True
        Me.RadioButton_cervena.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButton_cervena.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_cervena.Location = New System.Drawing.Point(94, 8)
        Me.RadioButton_cervena.Name = "RadioButton_cervena"
        Me.RadioButton_cervena.Size = New System.Drawing.Size(66, 16)
        Me.RadioButton_cervena.TabIndex = 1
        Me.RadioButton_cervena.TabStop = True
        Me.RadioButton_cervena.Text = "Červená"
        Me.RadioButton_cervena.UseVisualStyleBackColor = True
        '
        'RadioButton_licha
        '
        Me.RadioButton_licha.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.RadioButton_licha.AutoSize = True
        Me.RadioButton_licha.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButton_licha.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_licha.Location = New System.Drawing.Point(8, 30)
        Me.RadioButton_licha.Name = "RadioButton_licha"
        Me.RadioButton_licha.Size = New System.Drawing.Size(49, 16)
        Me.RadioButton_licha.TabIndex = 1
        Me.RadioButton_licha.TabStop = True
        Me.RadioButton_licha.Text = "Lichá"
        Me.RadioButton_licha.UseVisualStyleBackColor = True
        '
        'RadioButton_suda
        '
        Me.RadioButton_suda.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.RadioButton_suda.AutoSize = True
        Me.RadioButton_suda.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButton_suda.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_suda.Location = New System.Drawing.Point(94, 30)
        Me.RadioButton_suda.Name = "RadioButton_suda"
        Me.RadioButton_suda.Size = New System.Drawing.Size(49, 16)
        Me.RadioButton_suda.TabIndex = 1
        Me.RadioButton_suda.TabStop = True
        Me.RadioButton_suda.Text = "Sudá"
        Me.RadioButton_suda.UseVisualStyleBackColor = True
        '
        'RadioButton_nizka
        '
        Me.RadioButton_nizka.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.RadioButton_nizka.AutoSize = True
        Me.RadioButton_nizka.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButton_nizka.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_nizka.Location = New System.Drawing.Point(8, 52)
        Me.RadioButton_nizka.Name = "RadioButton_nizka"
        Me.RadioButton_nizka.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_nizka.TabIndex = 1
        Me.RadioButton_nizka.TabStop = True
        Me.RadioButton_nizka.Text = "1-18"
        Me.RadioButton_nizka.UseVisualStyleBackColor = True
        '
        'RadioButton_vysoka
        '
        Me.RadioButton_vysoka.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.RadioButton_vysoka.AutoSize = True
        Me.RadioButton_vysoka.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RadioButton_vysoka.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_vysoka.Location = New System.Drawing.Point(94, 52)
        Me.RadioButton_vysoka.Name = "RadioButton_vysoka"
        Me.RadioButton_vysoka.Size = New System.Drawing.Size(53, 16)
        Me.RadioButton_vysoka.TabIndex = 1
        Me.RadioButton_vysoka.TabStop = True
        Me.RadioButton_vysoka.Text = "19-36"
        Me.RadioButton_vysoka.UseVisualStyleBackColor = True
        '
        'LabelSystem
        '
        Me.LabelSystem.BackColor = System.Drawing.Color.Transparent
        Me.LabelSystem.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelSystem.ForeColor = System.Drawing.Color.White
        Me.LabelSystem.Location = New System.Drawing.Point(0, 0)
        Me.LabelSystem.Name = "LabelSystem"
        Me.LabelSystem.Size = New System.Drawing.Size(180, 35)
        Me.LabelSystem.TabIndex = 16
        Me.LabelSystem.Text = "2 nahoru, 2 dolů"
        Me.LabelSystem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ČernáToolStripMenuItem, Me.ČervenáToolStripMenuItem, Me.LicháToolStripMenuItem, Me.SudáToolStripMenuItem, Me.NízkáToolStripMenuItem, Me.VysokáToolStripMenuItem, Me.ToolStripSeparator1, Me.VynulujToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenuStrip1.ShowImageMargin = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(102, 164)
        '
        'ČernáToolStripMenuItem
        '
        Me.ČernáToolStripMenuItem.Name = "ČernáToolStripMenuItem"
        Me.ČernáToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.ČernáToolStripMenuItem.Text = "Černá"
        '
        'ČervenáToolStripMenuItem
        '
        Me.ČervenáToolStripMenuItem.Name = "ČervenáToolStripMenuItem"
        Me.ČervenáToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.ČervenáToolStripMenuItem.Text = "Červená"
        '
        'LicháToolStripMenuItem
        '
        Me.LicháToolStripMenuItem.Name = "LicháToolStripMenuItem"
        Me.LicháToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.LicháToolStripMenuItem.Text = "Lichá"
        '
        'SudáToolStripMenuItem
        '
        Me.SudáToolStripMenuItem.Name = "SudáToolStripMenuItem"
        Me.SudáToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.SudáToolStripMenuItem.Text = "Sudá"
        '
        'NízkáToolStripMenuItem
        '
        Me.NízkáToolStripMenuItem.Name = "NízkáToolStripMenuItem"
        Me.NízkáToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.NízkáToolStripMenuItem.Text = "1-18"
        '
        'VysokáToolStripMenuItem
        '
        Me.VysokáToolStripMenuItem.Name = "VysokáToolStripMenuItem"
        Me.VysokáToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.VysokáToolStripMenuItem.Text = "19-36"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(98, 6)
        '
        'VynulujToolStripMenuItem
        '
        Me.VynulujToolStripMenuItem.Name = "VynulujToolStripMenuItem"
        Me.VynulujToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.VynulujToolStripMenuItem.Text = "Vynuluj"
        '
        'dveNahoruDveDolu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.barvacerna
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.LabelSystem)
        Me.Controls.Add(Me.LabelVsaditKolik)
        Me.Controls.Add(Me.LabelTypSazeni)
        Me.Name = "dveNahoruDveDolu"
        Me.Size = New System.Drawing.Size(180, 320)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.NumericUpDown_prvni_sazka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_kolik_serii, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelVsaditKolik As System.Windows.Forms.Label
    Friend WithEvents LabelTypSazeni As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelCelkovyProfit As System.Windows.Forms.Label
    Friend WithEvents LabelSerieProfit As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RadioButton_licha As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_suda As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_nizka As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_vysoka As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_cervena As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_cerna As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_prvni_sazka As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_kolik_serii As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LabelSystem As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelSerie As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ČernáToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ČervenáToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LicháToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SudáToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NízkáToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VysokáToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VynulujToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
