<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ruleta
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
        Me.components = New System.ComponentModel.Container()
        Me.Button_cislo_12 = New System.Windows.Forms.Button()
        Me.Button_cislo_6 = New System.Windows.Forms.Button()
        Me.Button_cislo_11 = New System.Windows.Forms.Button()
        Me.Button_cislo_9 = New System.Windows.Forms.Button()
        Me.Button_cislo_nula = New System.Windows.Forms.Button()
        Me.Button_cislo_3 = New System.Windows.Forms.Button()
        Me.Button_cislo_15 = New System.Windows.Forms.Button()
        Me.Button_cislo_14 = New System.Windows.Forms.Button()
        Me.Button_cislo_18 = New System.Windows.Forms.Button()
        Me.Button_cislo_17 = New System.Windows.Forms.Button()
        Me.Button_cislo_27 = New System.Windows.Forms.Button()
        Me.Button_cislo_24 = New System.Windows.Forms.Button()
        Me.Button_cislo_21 = New System.Windows.Forms.Button()
        Me.Button_cislo_26 = New System.Windows.Forms.Button()
        Me.Button_cislo_23 = New System.Windows.Forms.Button()
        Me.Button_cislo_20 = New System.Windows.Forms.Button()
        Me.Button_cislo_36 = New System.Windows.Forms.Button()
        Me.Button_cislo_35 = New System.Windows.Forms.Button()
        Me.Button_cislo_34 = New System.Windows.Forms.Button()
        Me.Button_cislo_31 = New System.Windows.Forms.Button()
        Me.Button_cislo_33 = New System.Windows.Forms.Button()
        Me.Button_cislo_32 = New System.Windows.Forms.Button()
        Me.Button_cislo_30 = New System.Windows.Forms.Button()
        Me.Button_cislo_29 = New System.Windows.Forms.Button()
        Me.Button_cislo_28 = New System.Windows.Forms.Button()
        Me.Button_cislo_25 = New System.Windows.Forms.Button()
        Me.Button_cislo_22 = New System.Windows.Forms.Button()
        Me.Button_cislo_19 = New System.Windows.Forms.Button()
        Me.Button_cislo_16 = New System.Windows.Forms.Button()
        Me.Button_cislo_13 = New System.Windows.Forms.Button()
        Me.Button_cislo_10 = New System.Windows.Forms.Button()
        Me.Button_cislo_5 = New System.Windows.Forms.Button()
        Me.Button_cislo_4 = New System.Windows.Forms.Button()
        Me.Button_cislo_8 = New System.Windows.Forms.Button()
        Me.Button_cislo_7 = New System.Windows.Forms.Button()
        Me.Button_cislo_2 = New System.Windows.Forms.Button()
        Me.Button_cislo_1 = New System.Windows.Forms.Button()
        Me.listbox_jakeCisloPadlo = New System.Windows.Forms.ListBox()
        Me.LabelSystem = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.VymažToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UložČíslaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NačtiČíslaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_cislo_12
        '
        Me.Button_cislo_12.BackColor = System.Drawing.Color.Red
        Me.Button_cislo_12.BackgroundImage = My.Resources.Resources._12
        Me.Button_cislo_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_12.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_12.Location = New System.Drawing.Point(65, 124)
        Me.Button_cislo_12.Name = "Button_cislo_12"
        Me.Button_cislo_12.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_12.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_12.TabIndex = 26
        Me.Button_cislo_12.UseVisualStyleBackColor = False
        '
        'Button_cislo_6
        '
        Me.Button_cislo_6.BackColor = System.Drawing.Color.Black
        Me.Button_cislo_6.BackgroundImage = My.Resources.Resources._06
        Me.Button_cislo_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_6.Location = New System.Drawing.Point(65, 82)
        Me.Button_cislo_6.Name = "Button_cislo_6"
        Me.Button_cislo_6.Padding = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.Button_cislo_6.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_6.TabIndex = 25
        Me.Button_cislo_6.UseVisualStyleBackColor = False
        '
        'Button_cislo_11
        '
        Me.Button_cislo_11.BackColor = System.Drawing.Color.Black
        Me.Button_cislo_11.BackgroundImage = My.Resources.Resources._11
        Me.Button_cislo_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_11.Location = New System.Drawing.Point(35, 124)
        Me.Button_cislo_11.Name = "Button_cislo_11"
        Me.Button_cislo_11.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_11.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_11.TabIndex = 28
        Me.Button_cislo_11.UseVisualStyleBackColor = False
        '
        'Button_cislo_9
        '
        Me.Button_cislo_9.BackColor = System.Drawing.Color.Red
        Me.Button_cislo_9.BackgroundImage = My.Resources.Resources._09
        Me.Button_cislo_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_9.Location = New System.Drawing.Point(65, 103)
        Me.Button_cislo_9.Name = "Button_cislo_9"
        Me.Button_cislo_9.Padding = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.Button_cislo_9.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_9.TabIndex = 27
        Me.Button_cislo_9.UseVisualStyleBackColor = False
        '
        'Button_cislo_nula
        '
        Me.Button_cislo_nula.BackColor = System.Drawing.Color.Transparent
        Me.Button_cislo_nula.BackgroundImage = My.Resources.Resources._00
        Me.Button_cislo_nula.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_nula.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_nula.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_nula.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_nula.Location = New System.Drawing.Point(5, 40)
        Me.Button_cislo_nula.Name = "Button_cislo_nula"
        Me.Button_cislo_nula.Padding = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.Button_cislo_nula.Size = New System.Drawing.Size(90, 21)
        Me.Button_cislo_nula.TabIndex = 24
        Me.Button_cislo_nula.UseVisualStyleBackColor = False
        '
        'Button_cislo_3
        '
        Me.Button_cislo_3.BackColor = System.Drawing.Color.Red
        Me.Button_cislo_3.BackgroundImage = My.Resources.Resources._03
        Me.Button_cislo_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_3.Location = New System.Drawing.Point(65, 61)
        Me.Button_cislo_3.Name = "Button_cislo_3"
        Me.Button_cislo_3.Padding = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.Button_cislo_3.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_3.TabIndex = 21
        Me.Button_cislo_3.UseVisualStyleBackColor = False
        '
        'Button_cislo_15
        '
        Me.Button_cislo_15.BackColor = System.Drawing.Color.Black
        Me.Button_cislo_15.BackgroundImage = My.Resources.Resources._15
        Me.Button_cislo_15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_15.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_15.Location = New System.Drawing.Point(65, 145)
        Me.Button_cislo_15.Name = "Button_cislo_15"
        Me.Button_cislo_15.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_15.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_15.TabIndex = 20
        Me.Button_cislo_15.UseVisualStyleBackColor = False
        '
        'Button_cislo_14
        '
        Me.Button_cislo_14.BackColor = System.Drawing.Color.Red
        Me.Button_cislo_14.BackgroundImage = My.Resources.Resources._14
        Me.Button_cislo_14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_14.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_14.Location = New System.Drawing.Point(35, 145)
        Me.Button_cislo_14.Name = "Button_cislo_14"
        Me.Button_cislo_14.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_14.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_14.TabIndex = 23
        Me.Button_cislo_14.UseVisualStyleBackColor = False
        '
        'Button_cislo_18
        '
        Me.Button_cislo_18.BackColor = System.Drawing.Color.Red
        Me.Button_cislo_18.BackgroundImage = My.Resources.Resources._18
        Me.Button_cislo_18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_18.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_18.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_18.Location = New System.Drawing.Point(65, 166)
        Me.Button_cislo_18.Name = "Button_cislo_18"
        Me.Button_cislo_18.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_18.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_18.TabIndex = 22
        Me.Button_cislo_18.UseVisualStyleBackColor = False
        '
        'Button_cislo_17
        '
        Me.Button_cislo_17.BackColor = System.Drawing.Color.Black
        Me.Button_cislo_17.BackgroundImage = My.Resources.Resources._17
        Me.Button_cislo_17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_17.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_17.Location = New System.Drawing.Point(35, 166)
        Me.Button_cislo_17.Name = "Button_cislo_17"
        Me.Button_cislo_17.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_17.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_17.TabIndex = 35
        Me.Button_cislo_17.UseVisualStyleBackColor = False
        '
        'Button_cislo_27
        '
        Me.Button_cislo_27.BackColor = System.Drawing.Color.Red
        Me.Button_cislo_27.BackgroundImage = My.Resources.Resources._27
        Me.Button_cislo_27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_27.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_27.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_27.Location = New System.Drawing.Point(65, 229)
        Me.Button_cislo_27.Name = "Button_cislo_27"
        Me.Button_cislo_27.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_27.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_27.TabIndex = 34
        Me.Button_cislo_27.UseVisualStyleBackColor = False
        '
        'Button_cislo_24
        '
        Me.Button_cislo_24.BackColor = System.Drawing.Color.Black
        Me.Button_cislo_24.BackgroundImage = My.Resources.Resources._24
        Me.Button_cislo_24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_24.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_24.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_24.Location = New System.Drawing.Point(65, 208)
        Me.Button_cislo_24.Name = "Button_cislo_24"
        Me.Button_cislo_24.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_24.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_24.TabIndex = 37
        Me.Button_cislo_24.UseVisualStyleBackColor = False
        '
        'Button_cislo_21
        '
        Me.Button_cislo_21.BackColor = System.Drawing.Color.Red
        Me.Button_cislo_21.BackgroundImage = My.Resources.Resources._21
        Me.Button_cislo_21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_21.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_21.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_21.Location = New System.Drawing.Point(65, 187)
        Me.Button_cislo_21.Name = "Button_cislo_21"
        Me.Button_cislo_21.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_21.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_21.TabIndex = 36
        Me.Button_cislo_21.UseVisualStyleBackColor = False
        '
        'Button_cislo_26
        '
        Me.Button_cislo_26.BackColor = System.Drawing.Color.Black
        Me.Button_cislo_26.BackgroundImage = My.Resources.Resources._26
        Me.Button_cislo_26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_26.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_26.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_26.Location = New System.Drawing.Point(35, 229)
        Me.Button_cislo_26.Name = "Button_cislo_26"
        Me.Button_cislo_26.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_26.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_26.TabIndex = 33
        Me.Button_cislo_26.UseVisualStyleBackColor = False
        '
        'Button_cislo_23
        '
        Me.Button_cislo_23.BackColor = System.Drawing.Color.Red
        Me.Button_cislo_23.BackgroundImage = My.Resources.Resources._23
        Me.Button_cislo_23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_23.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_23.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_23.Location = New System.Drawing.Point(35, 208)
        Me.Button_cislo_23.Name = "Button_cislo_23"
        Me.Button_cislo_23.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_23.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_23.TabIndex = 30
        Me.Button_cislo_23.UseVisualStyleBackColor = False
        '
        'Button_cislo_20
        '
        Me.Button_cislo_20.BackColor = System.Drawing.Color.Black
        Me.Button_cislo_20.BackgroundImage = My.Resources.Resources._20
        Me.Button_cislo_20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_20.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_20.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_20.Location = New System.Drawing.Point(35, 187)
        Me.Button_cislo_20.Name = "Button_cislo_20"
        Me.Button_cislo_20.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_20.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_20.TabIndex = 29
        Me.Button_cislo_20.UseVisualStyleBackColor = False
        '
        'Button_cislo_36
        '
        Me.Button_cislo_36.BackColor = System.Drawing.Color.Red
        Me.Button_cislo_36.BackgroundImage = My.Resources.Resources._36
        Me.Button_cislo_36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_36.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_36.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_36.Location = New System.Drawing.Point(65, 292)
        Me.Button_cislo_36.Name = "Button_cislo_36"
        Me.Button_cislo_36.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_36.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_36.TabIndex = 32
        Me.Button_cislo_36.UseVisualStyleBackColor = False
        '
        'Button_cislo_35
        '
        Me.Button_cislo_35.BackColor = System.Drawing.Color.Black
        Me.Button_cislo_35.BackgroundImage = My.Resources.Resources._35
        Me.Button_cislo_35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_35.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_35.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_35.Location = New System.Drawing.Point(35, 292)
        Me.Button_cislo_35.Name = "Button_cislo_35"
        Me.Button_cislo_35.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_35.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_35.TabIndex = 31
        Me.Button_cislo_35.UseVisualStyleBackColor = False
        '
        'Button_cislo_34
        '
        Me.Button_cislo_34.BackColor = System.Drawing.Color.Transparent
        Me.Button_cislo_34.BackgroundImage = My.Resources.Resources._34
        Me.Button_cislo_34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_34.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_34.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_34.Location = New System.Drawing.Point(5, 292)
        Me.Button_cislo_34.Name = "Button_cislo_34"
        Me.Button_cislo_34.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_34.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_34.TabIndex = 19
        Me.Button_cislo_34.UseVisualStyleBackColor = False
        '
        'Button_cislo_31
        '
        Me.Button_cislo_31.BackColor = System.Drawing.Color.Transparent
        Me.Button_cislo_31.BackgroundImage = My.Resources.Resources._31
        Me.Button_cislo_31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_31.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_31.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_31.Location = New System.Drawing.Point(5, 271)
        Me.Button_cislo_31.Name = "Button_cislo_31"
        Me.Button_cislo_31.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_31.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_31.TabIndex = 7
        Me.Button_cislo_31.UseVisualStyleBackColor = False
        '
        'Button_cislo_33
        '
        Me.Button_cislo_33.BackColor = System.Drawing.Color.Black
        Me.Button_cislo_33.BackgroundImage = My.Resources.Resources._33
        Me.Button_cislo_33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_33.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_33.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_33.Location = New System.Drawing.Point(65, 271)
        Me.Button_cislo_33.Name = "Button_cislo_33"
        Me.Button_cislo_33.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_33.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_33.TabIndex = 6
        Me.Button_cislo_33.UseVisualStyleBackColor = False
        '
        'Button_cislo_32
        '
        Me.Button_cislo_32.BackColor = System.Drawing.Color.Red
        Me.Button_cislo_32.BackgroundImage = My.Resources.Resources._32
        Me.Button_cislo_32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_32.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_32.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_32.Location = New System.Drawing.Point(35, 271)
        Me.Button_cislo_32.Name = "Button_cislo_32"
        Me.Button_cislo_32.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_32.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_32.TabIndex = 9
        Me.Button_cislo_32.UseVisualStyleBackColor = False
        '
        'Button_cislo_30
        '
        Me.Button_cislo_30.BackColor = System.Drawing.Color.Red
        Me.Button_cislo_30.BackgroundImage = My.Resources.Resources._30
        Me.Button_cislo_30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_30.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_30.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_30.Location = New System.Drawing.Point(65, 250)
        Me.Button_cislo_30.Name = "Button_cislo_30"
        Me.Button_cislo_30.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_30.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_30.TabIndex = 8
        Me.Button_cislo_30.UseVisualStyleBackColor = False
        '
        'Button_cislo_29
        '
        Me.Button_cislo_29.BackColor = System.Drawing.Color.Black
        Me.Button_cislo_29.BackgroundImage = My.Resources.Resources._29
        Me.Button_cislo_29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_29.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_29.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_29.Location = New System.Drawing.Point(35, 250)
        Me.Button_cislo_29.Name = "Button_cislo_29"
        Me.Button_cislo_29.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_29.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_29.TabIndex = 5
        Me.Button_cislo_29.UseVisualStyleBackColor = False
        '
        'Button_cislo_28
        '
        Me.Button_cislo_28.BackColor = System.Drawing.Color.Transparent
        Me.Button_cislo_28.BackgroundImage = My.Resources.Resources._28
        Me.Button_cislo_28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_28.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_28.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_28.Location = New System.Drawing.Point(5, 250)
        Me.Button_cislo_28.Name = "Button_cislo_28"
        Me.Button_cislo_28.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_28.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_28.TabIndex = 2
        Me.Button_cislo_28.UseVisualStyleBackColor = False
        '
        'Button_cislo_25
        '
        Me.Button_cislo_25.BackColor = System.Drawing.Color.Transparent
        Me.Button_cislo_25.BackgroundImage = My.Resources.Resources._25
        Me.Button_cislo_25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_25.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_25.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_25.Location = New System.Drawing.Point(5, 229)
        Me.Button_cislo_25.Name = "Button_cislo_25"
        Me.Button_cislo_25.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_25.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_25.TabIndex = 1
        Me.Button_cislo_25.UseVisualStyleBackColor = False
        '
        'Button_cislo_22
        '
        Me.Button_cislo_22.BackColor = System.Drawing.Color.Transparent
        Me.Button_cislo_22.BackgroundImage = My.Resources.Resources._22
        Me.Button_cislo_22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_22.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_22.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_22.Location = New System.Drawing.Point(5, 208)
        Me.Button_cislo_22.Name = "Button_cislo_22"
        Me.Button_cislo_22.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_22.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_22.TabIndex = 4
        Me.Button_cislo_22.UseVisualStyleBackColor = False
        '
        'Button_cislo_19
        '
        Me.Button_cislo_19.BackColor = System.Drawing.Color.Transparent
        Me.Button_cislo_19.BackgroundImage = My.Resources.Resources._19
        Me.Button_cislo_19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_19.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_19.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_19.Location = New System.Drawing.Point(5, 187)
        Me.Button_cislo_19.Name = "Button_cislo_19"
        Me.Button_cislo_19.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_19.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_19.TabIndex = 3
        Me.Button_cislo_19.UseVisualStyleBackColor = False
        '
        'Button_cislo_16
        '
        Me.Button_cislo_16.BackColor = System.Drawing.Color.Transparent
        Me.Button_cislo_16.BackgroundImage = My.Resources.Resources._16
        Me.Button_cislo_16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_16.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_16.Location = New System.Drawing.Point(5, 166)
        Me.Button_cislo_16.Name = "Button_cislo_16"
        Me.Button_cislo_16.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_16.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_16.TabIndex = 16
        Me.Button_cislo_16.UseVisualStyleBackColor = False
        '
        'Button_cislo_13
        '
        Me.Button_cislo_13.BackColor = System.Drawing.Color.Transparent
        Me.Button_cislo_13.BackgroundImage = My.Resources.Resources._13
        Me.Button_cislo_13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_13.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_13.Location = New System.Drawing.Point(5, 145)
        Me.Button_cislo_13.Name = "Button_cislo_13"
        Me.Button_cislo_13.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_13.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_13.TabIndex = 15
        Me.Button_cislo_13.UseVisualStyleBackColor = False
        '
        'Button_cislo_10
        '
        Me.Button_cislo_10.BackColor = System.Drawing.Color.Transparent
        Me.Button_cislo_10.BackgroundImage = My.Resources.Resources._10
        Me.Button_cislo_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_10.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_cislo_10.Location = New System.Drawing.Point(5, 124)
        Me.Button_cislo_10.Name = "Button_cislo_10"
        Me.Button_cislo_10.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Button_cislo_10.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_10.TabIndex = 18
        Me.Button_cislo_10.UseVisualStyleBackColor = False
        '
        'Button_cislo_5
        '
        Me.Button_cislo_5.BackColor = System.Drawing.Color.Red
        Me.Button_cislo_5.BackgroundImage = My.Resources.Resources._05
        Me.Button_cislo_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_5.Location = New System.Drawing.Point(35, 82)
        Me.Button_cislo_5.Name = "Button_cislo_5"
        Me.Button_cislo_5.Padding = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.Button_cislo_5.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_5.TabIndex = 17
        Me.Button_cislo_5.UseVisualStyleBackColor = False
        '
        'Button_cislo_4
        '
        Me.Button_cislo_4.BackColor = System.Drawing.Color.Transparent
        Me.Button_cislo_4.BackgroundImage = My.Resources.Resources._04
        Me.Button_cislo_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_4.Location = New System.Drawing.Point(5, 82)
        Me.Button_cislo_4.Name = "Button_cislo_4"
        Me.Button_cislo_4.Padding = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.Button_cislo_4.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_4.TabIndex = 14
        Me.Button_cislo_4.UseVisualStyleBackColor = False
        '
        'Button_cislo_8
        '
        Me.Button_cislo_8.BackColor = System.Drawing.Color.Black
        Me.Button_cislo_8.BackgroundImage = My.Resources.Resources._08
        Me.Button_cislo_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_8.Location = New System.Drawing.Point(35, 103)
        Me.Button_cislo_8.Name = "Button_cislo_8"
        Me.Button_cislo_8.Padding = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.Button_cislo_8.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_8.TabIndex = 11
        Me.Button_cislo_8.UseVisualStyleBackColor = False
        '
        'Button_cislo_7
        '
        Me.Button_cislo_7.BackColor = System.Drawing.Color.Transparent
        Me.Button_cislo_7.BackgroundImage = My.Resources.Resources._07
        Me.Button_cislo_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_7.Location = New System.Drawing.Point(5, 103)
        Me.Button_cislo_7.Name = "Button_cislo_7"
        Me.Button_cislo_7.Padding = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.Button_cislo_7.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_7.TabIndex = 10
        Me.Button_cislo_7.UseVisualStyleBackColor = False
        '
        'Button_cislo_2
        '
        Me.Button_cislo_2.BackColor = System.Drawing.Color.Black
        Me.Button_cislo_2.BackgroundImage = My.Resources.Resources._02
        Me.Button_cislo_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_2.Location = New System.Drawing.Point(35, 61)
        Me.Button_cislo_2.Name = "Button_cislo_2"
        Me.Button_cislo_2.Padding = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.Button_cislo_2.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_2.TabIndex = 13
        Me.Button_cislo_2.UseVisualStyleBackColor = False
        '
        'Button_cislo_1
        '
        Me.Button_cislo_1.BackColor = System.Drawing.Color.Transparent
        Me.Button_cislo_1.BackgroundImage = My.Resources.Resources._01
        Me.Button_cislo_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cislo_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cislo_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_cislo_1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_cislo_1.Location = New System.Drawing.Point(5, 61)
        Me.Button_cislo_1.Name = "Button_cislo_1"
        Me.Button_cislo_1.Padding = New System.Windows.Forms.Padding(3, 1, 0, 0)
        Me.Button_cislo_1.Size = New System.Drawing.Size(30, 21)
        Me.Button_cislo_1.TabIndex = 12
        Me.Button_cislo_1.UseVisualStyleBackColor = False
        '
        'listbox_jakeCisloPadlo
        '
        Me.listbox_jakeCisloPadlo.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.listbox_jakeCisloPadlo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.listbox_jakeCisloPadlo.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.listbox_jakeCisloPadlo.ForeColor = System.Drawing.Color.Black
        Me.listbox_jakeCisloPadlo.FormattingEnabled = True
        Me.listbox_jakeCisloPadlo.HorizontalScrollbar = True
        Me.listbox_jakeCisloPadlo.ItemHeight = 32
        Me.listbox_jakeCisloPadlo.Location = New System.Drawing.Point(113, 45)
        Me.listbox_jakeCisloPadlo.Name = "listbox_jakeCisloPadlo"
        Me.listbox_jakeCisloPadlo.Size = New System.Drawing.Size(58, 256)
        Me.listbox_jakeCisloPadlo.TabIndex = 38
        '
        'LabelSystem
        '
        Me.LabelSystem.BackColor = System.Drawing.Color.Transparent
        Me.LabelSystem.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelSystem.ForeColor = System.Drawing.Color.White
        Me.LabelSystem.Location = New System.Drawing.Point(0, 0)
        Me.LabelSystem.Name = "LabelSystem"
        Me.LabelSystem.Size = New System.Drawing.Size(180, 35)
        Me.LabelSystem.TabIndex = 39
        Me.LabelSystem.Text = "Ruleta"
        Me.LabelSystem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VymažToolStripMenuItem, Me.UložČíslaToolStripMenuItem, Me.NačtiČíslaToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenuStrip1.ShowImageMargin = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(116, 70)
        '
        'VymažToolStripMenuItem
        '
        Me.VymažToolStripMenuItem.Name = "VymažToolStripMenuItem"
        Me.VymažToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.VymažToolStripMenuItem.ShowShortcutKeys = False
        Me.VymažToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.VymažToolStripMenuItem.Text = "&Vymaž"
        '
        'UložČíslaToolStripMenuItem
        '
        Me.UložČíslaToolStripMenuItem.Name = "UložČíslaToolStripMenuItem"
        Me.UložČíslaToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.UložČíslaToolStripMenuItem.Text = "Export čísel"
        '
        'NačtiČíslaToolStripMenuItem
        '
        Me.NačtiČíslaToolStripMenuItem.Name = "NačtiČíslaToolStripMenuItem"
        Me.NačtiČíslaToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.NačtiČíslaToolStripMenuItem.Text = "Import čísel"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ruleta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.barvazelenaruleta
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.LabelSystem)
        Me.Controls.Add(Me.listbox_jakeCisloPadlo)
        Me.Controls.Add(Me.Button_cislo_12)
        Me.Controls.Add(Me.Button_cislo_6)
        Me.Controls.Add(Me.Button_cislo_11)
        Me.Controls.Add(Me.Button_cislo_9)
        Me.Controls.Add(Me.Button_cislo_nula)
        Me.Controls.Add(Me.Button_cislo_3)
        Me.Controls.Add(Me.Button_cislo_15)
        Me.Controls.Add(Me.Button_cislo_14)
        Me.Controls.Add(Me.Button_cislo_18)
        Me.Controls.Add(Me.Button_cislo_17)
        Me.Controls.Add(Me.Button_cislo_27)
        Me.Controls.Add(Me.Button_cislo_24)
        Me.Controls.Add(Me.Button_cislo_21)
        Me.Controls.Add(Me.Button_cislo_26)
        Me.Controls.Add(Me.Button_cislo_23)
        Me.Controls.Add(Me.Button_cislo_20)
        Me.Controls.Add(Me.Button_cislo_36)
        Me.Controls.Add(Me.Button_cislo_35)
        Me.Controls.Add(Me.Button_cislo_34)
        Me.Controls.Add(Me.Button_cislo_31)
        Me.Controls.Add(Me.Button_cislo_33)
        Me.Controls.Add(Me.Button_cislo_32)
        Me.Controls.Add(Me.Button_cislo_30)
        Me.Controls.Add(Me.Button_cislo_29)
        Me.Controls.Add(Me.Button_cislo_28)
        Me.Controls.Add(Me.Button_cislo_25)
        Me.Controls.Add(Me.Button_cislo_22)
        Me.Controls.Add(Me.Button_cislo_19)
        Me.Controls.Add(Me.Button_cislo_16)
        Me.Controls.Add(Me.Button_cislo_13)
        Me.Controls.Add(Me.Button_cislo_10)
        Me.Controls.Add(Me.Button_cislo_5)
        Me.Controls.Add(Me.Button_cislo_4)
        Me.Controls.Add(Me.Button_cislo_8)
        Me.Controls.Add(Me.Button_cislo_7)
        Me.Controls.Add(Me.Button_cislo_2)
        Me.Controls.Add(Me.Button_cislo_1)
        Me.Name = "ruleta"
        Me.Size = New System.Drawing.Size(180, 320)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button_cislo_12 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_6 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_11 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_9 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_nula As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_3 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_15 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_14 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_18 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_17 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_27 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_24 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_21 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_26 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_23 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_20 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_36 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_35 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_34 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_31 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_33 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_32 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_30 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_29 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_28 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_25 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_22 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_19 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_16 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_13 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_10 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_5 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_4 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_8 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_7 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_2 As System.Windows.Forms.Button
    Friend WithEvents Button_cislo_1 As System.Windows.Forms.Button
    Friend WithEvents listbox_jakeCisloPadlo As System.Windows.Forms.ListBox
    Friend WithEvents LabelSystem As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents VymažToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UložČíslaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents NačtiČíslaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

End Class
