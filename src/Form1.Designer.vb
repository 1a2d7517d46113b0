<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RES = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PPP_ORAL = New System.Windows.Forms.TextBox()
        Me.WEB_ORAL = New System.Windows.Forms.TextBox()
        Me.STAT_ORAL = New System.Windows.Forms.TextBox()
        Me.IA_ORAL = New System.Windows.Forms.TextBox()
        Me.MARK_ORAL = New System.Windows.Forms.TextBox()
        Me.ECO_ORAL = New System.Windows.Forms.TextBox()
        Me.PPP_DS2 = New System.Windows.Forms.TextBox()
        Me.WEB_DS2 = New System.Windows.Forms.TextBox()
        Me.STAT_DS2 = New System.Windows.Forms.TextBox()
        Me.IA_DS2 = New System.Windows.Forms.TextBox()
        Me.MARK_DS2 = New System.Windows.Forms.TextBox()
        Me.ECO_DS2 = New System.Windows.Forms.TextBox()
        Me.VB_ORAL = New System.Windows.Forms.TextBox()
        Me.CON_ORAL = New System.Windows.Forms.TextBox()
        Me.IT_ORAL = New System.Windows.Forms.TextBox()
        Me.PU_ORAL = New System.Windows.Forms.TextBox()
        Me.BD_ORAL = New System.Windows.Forms.TextBox()
        Me.JAVA_ORAL = New System.Windows.Forms.TextBox()
        Me.VB_DS2 = New System.Windows.Forms.TextBox()
        Me.CON_DS2 = New System.Windows.Forms.TextBox()
        Me.IT_DS2 = New System.Windows.Forms.TextBox()
        Me.PU_DS2 = New System.Windows.Forms.TextBox()
        Me.BD_DS2 = New System.Windows.Forms.TextBox()
        Me.JAVA_DS2 = New System.Windows.Forms.TextBox()
        Me.PPP_DS = New System.Windows.Forms.TextBox()
        Me.WEB_DS = New System.Windows.Forms.TextBox()
        Me.STAT_DS = New System.Windows.Forms.TextBox()
        Me.IA_DS = New System.Windows.Forms.TextBox()
        Me.MARK_DS = New System.Windows.Forms.TextBox()
        Me.ECO_DS = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.VB_DS = New System.Windows.Forms.TextBox()
        Me.CON_DS = New System.Windows.Forms.TextBox()
        Me.IT_DS = New System.Windows.Forms.TextBox()
        Me.PU_DS = New System.Windows.Forms.TextBox()
        Me.BD_DS = New System.Windows.Forms.TextBox()
        Me.JAVA_DS = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel1.Controls.Add(Me.RES)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.PPP_ORAL)
        Me.Panel1.Controls.Add(Me.WEB_ORAL)
        Me.Panel1.Controls.Add(Me.STAT_ORAL)
        Me.Panel1.Controls.Add(Me.IA_ORAL)
        Me.Panel1.Controls.Add(Me.MARK_ORAL)
        Me.Panel1.Controls.Add(Me.ECO_ORAL)
        Me.Panel1.Controls.Add(Me.PPP_DS2)
        Me.Panel1.Controls.Add(Me.WEB_DS2)
        Me.Panel1.Controls.Add(Me.STAT_DS2)
        Me.Panel1.Controls.Add(Me.IA_DS2)
        Me.Panel1.Controls.Add(Me.MARK_DS2)
        Me.Panel1.Controls.Add(Me.ECO_DS2)
        Me.Panel1.Controls.Add(Me.VB_ORAL)
        Me.Panel1.Controls.Add(Me.CON_ORAL)
        Me.Panel1.Controls.Add(Me.IT_ORAL)
        Me.Panel1.Controls.Add(Me.PU_ORAL)
        Me.Panel1.Controls.Add(Me.BD_ORAL)
        Me.Panel1.Controls.Add(Me.JAVA_ORAL)
        Me.Panel1.Controls.Add(Me.VB_DS2)
        Me.Panel1.Controls.Add(Me.CON_DS2)
        Me.Panel1.Controls.Add(Me.IT_DS2)
        Me.Panel1.Controls.Add(Me.PU_DS2)
        Me.Panel1.Controls.Add(Me.BD_DS2)
        Me.Panel1.Controls.Add(Me.JAVA_DS2)
        Me.Panel1.Controls.Add(Me.PPP_DS)
        Me.Panel1.Controls.Add(Me.WEB_DS)
        Me.Panel1.Controls.Add(Me.STAT_DS)
        Me.Panel1.Controls.Add(Me.IA_DS)
        Me.Panel1.Controls.Add(Me.MARK_DS)
        Me.Panel1.Controls.Add(Me.ECO_DS)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.VB_DS)
        Me.Panel1.Controls.Add(Me.CON_DS)
        Me.Panel1.Controls.Add(Me.IT_DS)
        Me.Panel1.Controls.Add(Me.PU_DS)
        Me.Panel1.Controls.Add(Me.BD_DS)
        Me.Panel1.Controls.Add(Me.JAVA_DS)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1126, 580)
        Me.Panel1.TabIndex = 0
        '
        'RES
        '
        Me.RES.Font = New System.Drawing.Font("Microsoft YaHei", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RES.Location = New System.Drawing.Point(939, 533)
        Me.RES.Multiline = True
        Me.RES.Name = "RES"
        Me.RES.Size = New System.Drawing.Size(184, 44)
        Me.RES.TabIndex = 55
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft YaHei UI", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(663, 520)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(188, 60)
        Me.Button1.TabIndex = 54
        Me.Button1.Text = "Calculer :)"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(1018, 33)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(51, 21)
        Me.Label16.TabIndex = 53
        Me.Label16.Text = "ORAL"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(890, 33)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 21)
        Me.Label17.TabIndex = 52
        Me.Label17.Text = "DS2"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(777, 33)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(31, 21)
        Me.Label18.TabIndex = 51
        Me.Label18.Text = "DS"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(460, 33)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(51, 21)
        Me.Label15.TabIndex = 50
        Me.Label15.Text = "ORAL"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(332, 33)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 21)
        Me.Label14.TabIndex = 49
        Me.Label14.Text = "DS2"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(219, 33)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(31, 21)
        Me.Label13.TabIndex = 48
        Me.Label13.Text = "DS"
        '
        'PPP_ORAL
        '
        Me.PPP_ORAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PPP_ORAL.Location = New System.Drawing.Point(990, 338)
        Me.PPP_ORAL.Multiline = True
        Me.PPP_ORAL.Name = "PPP_ORAL"
        Me.PPP_ORAL.Size = New System.Drawing.Size(100, 34)
        Me.PPP_ORAL.TabIndex = 47
        '
        'WEB_ORAL
        '
        Me.WEB_ORAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WEB_ORAL.Location = New System.Drawing.Point(990, 282)
        Me.WEB_ORAL.Multiline = True
        Me.WEB_ORAL.Name = "WEB_ORAL"
        Me.WEB_ORAL.Size = New System.Drawing.Size(100, 34)
        Me.WEB_ORAL.TabIndex = 46
        '
        'STAT_ORAL
        '
        Me.STAT_ORAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STAT_ORAL.Location = New System.Drawing.Point(990, 224)
        Me.STAT_ORAL.Multiline = True
        Me.STAT_ORAL.Name = "STAT_ORAL"
        Me.STAT_ORAL.Size = New System.Drawing.Size(100, 34)
        Me.STAT_ORAL.TabIndex = 45
        '
        'IA_ORAL
        '
        Me.IA_ORAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IA_ORAL.Location = New System.Drawing.Point(990, 170)
        Me.IA_ORAL.Multiline = True
        Me.IA_ORAL.Name = "IA_ORAL"
        Me.IA_ORAL.Size = New System.Drawing.Size(100, 34)
        Me.IA_ORAL.TabIndex = 44
        '
        'MARK_ORAL
        '
        Me.MARK_ORAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MARK_ORAL.Location = New System.Drawing.Point(990, 120)
        Me.MARK_ORAL.Multiline = True
        Me.MARK_ORAL.Name = "MARK_ORAL"
        Me.MARK_ORAL.Size = New System.Drawing.Size(100, 34)
        Me.MARK_ORAL.TabIndex = 43
        '
        'ECO_ORAL
        '
        Me.ECO_ORAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ECO_ORAL.Location = New System.Drawing.Point(990, 66)
        Me.ECO_ORAL.Multiline = True
        Me.ECO_ORAL.Name = "ECO_ORAL"
        Me.ECO_ORAL.Size = New System.Drawing.Size(100, 34)
        Me.ECO_ORAL.TabIndex = 42
        '
        'PPP_DS2
        '
        Me.PPP_DS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PPP_DS2.Location = New System.Drawing.Point(867, 338)
        Me.PPP_DS2.Multiline = True
        Me.PPP_DS2.Name = "PPP_DS2"
        Me.PPP_DS2.Size = New System.Drawing.Size(100, 34)
        Me.PPP_DS2.TabIndex = 41
        '
        'WEB_DS2
        '
        Me.WEB_DS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WEB_DS2.Location = New System.Drawing.Point(867, 282)
        Me.WEB_DS2.Multiline = True
        Me.WEB_DS2.Name = "WEB_DS2"
        Me.WEB_DS2.Size = New System.Drawing.Size(100, 34)
        Me.WEB_DS2.TabIndex = 40
        '
        'STAT_DS2
        '
        Me.STAT_DS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STAT_DS2.Location = New System.Drawing.Point(867, 224)
        Me.STAT_DS2.Multiline = True
        Me.STAT_DS2.Name = "STAT_DS2"
        Me.STAT_DS2.Size = New System.Drawing.Size(100, 34)
        Me.STAT_DS2.TabIndex = 39
        '
        'IA_DS2
        '
        Me.IA_DS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IA_DS2.Location = New System.Drawing.Point(867, 170)
        Me.IA_DS2.Multiline = True
        Me.IA_DS2.Name = "IA_DS2"
        Me.IA_DS2.Size = New System.Drawing.Size(100, 34)
        Me.IA_DS2.TabIndex = 38
        '
        'MARK_DS2
        '
        Me.MARK_DS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MARK_DS2.Location = New System.Drawing.Point(867, 120)
        Me.MARK_DS2.Multiline = True
        Me.MARK_DS2.Name = "MARK_DS2"
        Me.MARK_DS2.Size = New System.Drawing.Size(100, 34)
        Me.MARK_DS2.TabIndex = 37
        '
        'ECO_DS2
        '
        Me.ECO_DS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ECO_DS2.Location = New System.Drawing.Point(867, 66)
        Me.ECO_DS2.Multiline = True
        Me.ECO_DS2.Name = "ECO_DS2"
        Me.ECO_DS2.Size = New System.Drawing.Size(100, 34)
        Me.ECO_DS2.TabIndex = 36
        '
        'VB_ORAL
        '
        Me.VB_ORAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VB_ORAL.Location = New System.Drawing.Point(438, 338)
        Me.VB_ORAL.Multiline = True
        Me.VB_ORAL.Name = "VB_ORAL"
        Me.VB_ORAL.Size = New System.Drawing.Size(100, 34)
        Me.VB_ORAL.TabIndex = 35
        '
        'CON_ORAL
        '
        Me.CON_ORAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CON_ORAL.Location = New System.Drawing.Point(438, 282)
        Me.CON_ORAL.Multiline = True
        Me.CON_ORAL.Name = "CON_ORAL"
        Me.CON_ORAL.Size = New System.Drawing.Size(100, 34)
        Me.CON_ORAL.TabIndex = 34
        '
        'IT_ORAL
        '
        Me.IT_ORAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IT_ORAL.Location = New System.Drawing.Point(438, 224)
        Me.IT_ORAL.Multiline = True
        Me.IT_ORAL.Name = "IT_ORAL"
        Me.IT_ORAL.Size = New System.Drawing.Size(100, 34)
        Me.IT_ORAL.TabIndex = 33
        '
        'PU_ORAL
        '
        Me.PU_ORAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PU_ORAL.Location = New System.Drawing.Point(438, 170)
        Me.PU_ORAL.Multiline = True
        Me.PU_ORAL.Name = "PU_ORAL"
        Me.PU_ORAL.Size = New System.Drawing.Size(100, 34)
        Me.PU_ORAL.TabIndex = 32
        '
        'BD_ORAL
        '
        Me.BD_ORAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BD_ORAL.Location = New System.Drawing.Point(438, 120)
        Me.BD_ORAL.Multiline = True
        Me.BD_ORAL.Name = "BD_ORAL"
        Me.BD_ORAL.Size = New System.Drawing.Size(100, 34)
        Me.BD_ORAL.TabIndex = 31
        '
        'JAVA_ORAL
        '
        Me.JAVA_ORAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JAVA_ORAL.Location = New System.Drawing.Point(438, 66)
        Me.JAVA_ORAL.Multiline = True
        Me.JAVA_ORAL.Name = "JAVA_ORAL"
        Me.JAVA_ORAL.Size = New System.Drawing.Size(100, 34)
        Me.JAVA_ORAL.TabIndex = 30
        '
        'VB_DS2
        '
        Me.VB_DS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VB_DS2.Location = New System.Drawing.Point(314, 338)
        Me.VB_DS2.Multiline = True
        Me.VB_DS2.Name = "VB_DS2"
        Me.VB_DS2.Size = New System.Drawing.Size(100, 34)
        Me.VB_DS2.TabIndex = 29
        '
        'CON_DS2
        '
        Me.CON_DS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CON_DS2.Location = New System.Drawing.Point(314, 282)
        Me.CON_DS2.Multiline = True
        Me.CON_DS2.Name = "CON_DS2"
        Me.CON_DS2.Size = New System.Drawing.Size(100, 34)
        Me.CON_DS2.TabIndex = 28
        '
        'IT_DS2
        '
        Me.IT_DS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IT_DS2.Location = New System.Drawing.Point(314, 224)
        Me.IT_DS2.Multiline = True
        Me.IT_DS2.Name = "IT_DS2"
        Me.IT_DS2.Size = New System.Drawing.Size(100, 34)
        Me.IT_DS2.TabIndex = 27
        '
        'PU_DS2
        '
        Me.PU_DS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PU_DS2.Location = New System.Drawing.Point(314, 170)
        Me.PU_DS2.Multiline = True
        Me.PU_DS2.Name = "PU_DS2"
        Me.PU_DS2.Size = New System.Drawing.Size(100, 34)
        Me.PU_DS2.TabIndex = 26
        '
        'BD_DS2
        '
        Me.BD_DS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BD_DS2.Location = New System.Drawing.Point(314, 120)
        Me.BD_DS2.Multiline = True
        Me.BD_DS2.Name = "BD_DS2"
        Me.BD_DS2.Size = New System.Drawing.Size(100, 34)
        Me.BD_DS2.TabIndex = 25
        '
        'JAVA_DS2
        '
        Me.JAVA_DS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JAVA_DS2.Location = New System.Drawing.Point(314, 66)
        Me.JAVA_DS2.Multiline = True
        Me.JAVA_DS2.Name = "JAVA_DS2"
        Me.JAVA_DS2.Size = New System.Drawing.Size(100, 34)
        Me.JAVA_DS2.TabIndex = 24
        '
        'PPP_DS
        '
        Me.PPP_DS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PPP_DS.Location = New System.Drawing.Point(741, 338)
        Me.PPP_DS.Multiline = True
        Me.PPP_DS.Name = "PPP_DS"
        Me.PPP_DS.Size = New System.Drawing.Size(100, 34)
        Me.PPP_DS.TabIndex = 23
        '
        'WEB_DS
        '
        Me.WEB_DS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WEB_DS.Location = New System.Drawing.Point(741, 282)
        Me.WEB_DS.Multiline = True
        Me.WEB_DS.Name = "WEB_DS"
        Me.WEB_DS.Size = New System.Drawing.Size(100, 34)
        Me.WEB_DS.TabIndex = 22
        '
        'STAT_DS
        '
        Me.STAT_DS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STAT_DS.Location = New System.Drawing.Point(741, 224)
        Me.STAT_DS.Multiline = True
        Me.STAT_DS.Name = "STAT_DS"
        Me.STAT_DS.Size = New System.Drawing.Size(100, 34)
        Me.STAT_DS.TabIndex = 21
        '
        'IA_DS
        '
        Me.IA_DS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IA_DS.Location = New System.Drawing.Point(741, 170)
        Me.IA_DS.Multiline = True
        Me.IA_DS.Name = "IA_DS"
        Me.IA_DS.Size = New System.Drawing.Size(100, 34)
        Me.IA_DS.TabIndex = 20
        '
        'MARK_DS
        '
        Me.MARK_DS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MARK_DS.Location = New System.Drawing.Point(741, 120)
        Me.MARK_DS.Multiline = True
        Me.MARK_DS.Name = "MARK_DS"
        Me.MARK_DS.Size = New System.Drawing.Size(100, 34)
        Me.MARK_DS.TabIndex = 19
        '
        'ECO_DS
        '
        Me.ECO_DS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ECO_DS.Location = New System.Drawing.Point(741, 66)
        Me.ECO_DS.Multiline = True
        Me.ECO_DS.Name = "ECO_DS"
        Me.ECO_DS.Size = New System.Drawing.Size(100, 34)
        Me.ECO_DS.TabIndex = 18
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(576, 351)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 21)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "3P"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(576, 282)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(54, 21)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "WEB2"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(578, 237)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 21)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "STAT"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(578, 183)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(26, 21)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "IA"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(578, 133)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 21)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "MARKITINIG"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(578, 79)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 21)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "ECO_NUM"
        '
        'VB_DS
        '
        Me.VB_DS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VB_DS.Location = New System.Drawing.Point(195, 338)
        Me.VB_DS.Multiline = True
        Me.VB_DS.Name = "VB_DS"
        Me.VB_DS.Size = New System.Drawing.Size(100, 34)
        Me.VB_DS.TabIndex = 11
        '
        'CON_DS
        '
        Me.CON_DS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CON_DS.Location = New System.Drawing.Point(195, 282)
        Me.CON_DS.Multiline = True
        Me.CON_DS.Name = "CON_DS"
        Me.CON_DS.Size = New System.Drawing.Size(100, 34)
        Me.CON_DS.TabIndex = 10
        '
        'IT_DS
        '
        Me.IT_DS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IT_DS.Location = New System.Drawing.Point(195, 224)
        Me.IT_DS.Multiline = True
        Me.IT_DS.Name = "IT_DS"
        Me.IT_DS.Size = New System.Drawing.Size(100, 34)
        Me.IT_DS.TabIndex = 9
        '
        'PU_DS
        '
        Me.PU_DS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PU_DS.Location = New System.Drawing.Point(195, 170)
        Me.PU_DS.Multiline = True
        Me.PU_DS.Name = "PU_DS"
        Me.PU_DS.Size = New System.Drawing.Size(100, 34)
        Me.PU_DS.TabIndex = 8
        '
        'BD_DS
        '
        Me.BD_DS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BD_DS.Location = New System.Drawing.Point(195, 120)
        Me.BD_DS.Multiline = True
        Me.BD_DS.Name = "BD_DS"
        Me.BD_DS.Size = New System.Drawing.Size(100, 34)
        Me.BD_DS.TabIndex = 7
        '
        'JAVA_DS
        '
        Me.JAVA_DS.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JAVA_DS.Location = New System.Drawing.Point(195, 66)
        Me.JAVA_DS.Multiline = True
        Me.JAVA_DS.Name = "JAVA_DS"
        Me.JAVA_DS.Size = New System.Drawing.Size(100, 34)
        Me.JAVA_DS.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(54, 351)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 21)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "VB"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(54, 295)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 21)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "CONCEPTION"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(54, 237)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 21)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "IT"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(54, 183)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 21)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "PU"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(54, 133)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 21)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "BD"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(54, 79)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 21)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "JAVA"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1126, 580)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button1 As Button
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents PPP_ORAL As TextBox
    Friend WithEvents WEB_ORAL As TextBox
    Friend WithEvents STAT_ORAL As TextBox
    Friend WithEvents IA_ORAL As TextBox
    Friend WithEvents MARK_ORAL As TextBox
    Friend WithEvents ECO_ORAL As TextBox
    Friend WithEvents PPP_DS2 As TextBox
    Friend WithEvents WEB_DS2 As TextBox
    Friend WithEvents STAT_DS2 As TextBox
    Friend WithEvents IA_DS2 As TextBox
    Friend WithEvents MARK_DS2 As TextBox
    Friend WithEvents ECO_DS2 As TextBox
    Friend WithEvents VB_ORAL As TextBox
    Friend WithEvents CON_ORAL As TextBox
    Friend WithEvents IT_ORAL As TextBox
    Friend WithEvents PU_ORAL As TextBox
    Friend WithEvents BD_ORAL As TextBox
    Friend WithEvents JAVA_ORAL As TextBox
    Friend WithEvents VB_DS2 As TextBox
    Friend WithEvents CON_DS2 As TextBox
    Friend WithEvents IT_DS2 As TextBox
    Friend WithEvents PU_DS2 As TextBox
    Friend WithEvents BD_DS2 As TextBox
    Friend WithEvents JAVA_DS2 As TextBox
    Friend WithEvents PPP_DS As TextBox
    Friend WithEvents WEB_DS As TextBox
    Friend WithEvents STAT_DS As TextBox
    Friend WithEvents IA_DS As TextBox
    Friend WithEvents MARK_DS As TextBox
    Friend WithEvents ECO_DS As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents VB_DS As TextBox
    Friend WithEvents CON_DS As TextBox
    Friend WithEvents IT_DS As TextBox
    Friend WithEvents PU_DS As TextBox
    Friend WithEvents BD_DS As TextBox
    Friend WithEvents JAVA_DS As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents RES As TextBox
End Class
