<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits MetroFramework.Forms.MetroForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MetroTabControl1 = New MetroFramework.Controls.MetroTabControl()
        Me.MetroTabPage1 = New MetroFramework.Controls.MetroTabPage()
        Me.MetroLabel8 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTabPage2 = New MetroFramework.Controls.MetroTabPage()
        Me.ary6 = New MetroFramework.Controls.MetroLabel()
        Me.ary5 = New MetroFramework.Controls.MetroLabel()
        Me.ary4 = New MetroFramework.Controls.MetroLabel()
        Me.arys = New MetroFramework.Controls.MetroLabel()
        Me.ary3 = New MetroFramework.Controls.MetroLabel()
        Me.ary2 = New MetroFramework.Controls.MetroLabel()
        Me.ary1 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel6 = New MetroFramework.Controls.MetroLabel()
        Me.MetroButton2 = New MetroFramework.Controls.MetroButton()
        Me.MetroTile13 = New MetroFramework.Controls.MetroTile()
        Me.frgtxt = New MetroFramework.Controls.MetroComboBox()
        Me.MetroLabel5 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel4 = New MetroFramework.Controls.MetroLabel()
        Me.MetroToggle1 = New MetroFramework.Controls.MetroToggle()
        Me.MetroTextBox1 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTile12 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile11 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile10 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile9 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile8 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile7 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile6 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile5 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile4 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile3 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile2 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile1 = New MetroFramework.Controls.MetroTile()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.MetroButton1 = New MetroFramework.Controls.MetroButton()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.MetroComboBox1 = New MetroFramework.Controls.MetroComboBox()
        Me.MetroComboBox2 = New MetroFramework.Controls.MetroComboBox()
        Me.MetroComboBox3 = New MetroFramework.Controls.MetroComboBox()
        Me.MetroTabPage3 = New MetroFramework.Controls.MetroTabPage()
        Me.MetroLabel7 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel10 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel9 = New MetroFramework.Controls.MetroLabel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MetroTabControl1.SuspendLayout()
        Me.MetroTabPage1.SuspendLayout()
        Me.MetroTabPage2.SuspendLayout()
        Me.MetroTabPage3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MetroTabControl1
        '
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage1)
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage2)
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage3)
        resources.ApplyResources(Me.MetroTabControl1, "MetroTabControl1")
        Me.MetroTabControl1.Name = "MetroTabControl1"
        Me.MetroTabControl1.SelectedIndex = 1
        Me.MetroTabControl1.Style = MetroFramework.MetroColorStyle.Lime
        Me.MetroTabControl1.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTabControl1.UseSelectable = True
        '
        'MetroTabPage1
        '
        Me.MetroTabPage1.Controls.Add(Me.MetroLabel8)
        Me.MetroTabPage1.HorizontalScrollbarBarColor = True
        Me.MetroTabPage1.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroTabPage1.HorizontalScrollbarSize = 10
        resources.ApplyResources(Me.MetroTabPage1, "MetroTabPage1")
        Me.MetroTabPage1.Name = "MetroTabPage1"
        Me.MetroTabPage1.VerticalScrollbarBarColor = True
        Me.MetroTabPage1.VerticalScrollbarHighlightOnWheel = False
        Me.MetroTabPage1.VerticalScrollbarSize = 10
        '
        'MetroLabel8
        '
        resources.ApplyResources(Me.MetroLabel8, "MetroLabel8")
        Me.MetroLabel8.Name = "MetroLabel8"
        Me.MetroLabel8.Style = MetroFramework.MetroColorStyle.Lime
        Me.MetroLabel8.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroTabPage2
        '
        Me.MetroTabPage2.Controls.Add(Me.ary6)
        Me.MetroTabPage2.Controls.Add(Me.ary5)
        Me.MetroTabPage2.Controls.Add(Me.ary4)
        Me.MetroTabPage2.Controls.Add(Me.arys)
        Me.MetroTabPage2.Controls.Add(Me.ary3)
        Me.MetroTabPage2.Controls.Add(Me.ary2)
        Me.MetroTabPage2.Controls.Add(Me.ary1)
        Me.MetroTabPage2.Controls.Add(Me.MetroLabel6)
        Me.MetroTabPage2.Controls.Add(Me.MetroButton2)
        Me.MetroTabPage2.Controls.Add(Me.MetroTile13)
        Me.MetroTabPage2.Controls.Add(Me.frgtxt)
        Me.MetroTabPage2.Controls.Add(Me.MetroLabel5)
        Me.MetroTabPage2.Controls.Add(Me.MetroLabel4)
        Me.MetroTabPage2.Controls.Add(Me.MetroToggle1)
        Me.MetroTabPage2.Controls.Add(Me.MetroTextBox1)
        Me.MetroTabPage2.Controls.Add(Me.MetroLabel3)
        Me.MetroTabPage2.Controls.Add(Me.MetroTile12)
        Me.MetroTabPage2.Controls.Add(Me.MetroTile11)
        Me.MetroTabPage2.Controls.Add(Me.MetroTile10)
        Me.MetroTabPage2.Controls.Add(Me.MetroTile9)
        Me.MetroTabPage2.Controls.Add(Me.MetroTile8)
        Me.MetroTabPage2.Controls.Add(Me.MetroTile7)
        Me.MetroTabPage2.Controls.Add(Me.MetroTile6)
        Me.MetroTabPage2.Controls.Add(Me.MetroTile5)
        Me.MetroTabPage2.Controls.Add(Me.MetroTile4)
        Me.MetroTabPage2.Controls.Add(Me.MetroTile3)
        Me.MetroTabPage2.Controls.Add(Me.MetroTile2)
        Me.MetroTabPage2.Controls.Add(Me.MetroTile1)
        Me.MetroTabPage2.Controls.Add(Me.MetroLabel2)
        Me.MetroTabPage2.Controls.Add(Me.MetroButton1)
        Me.MetroTabPage2.Controls.Add(Me.MetroLabel1)
        Me.MetroTabPage2.Controls.Add(Me.MetroComboBox1)
        Me.MetroTabPage2.Controls.Add(Me.MetroComboBox2)
        Me.MetroTabPage2.Controls.Add(Me.MetroComboBox3)
        Me.MetroTabPage2.HorizontalScrollbarBarColor = True
        Me.MetroTabPage2.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroTabPage2.HorizontalScrollbarSize = 10
        resources.ApplyResources(Me.MetroTabPage2, "MetroTabPage2")
        Me.MetroTabPage2.Name = "MetroTabPage2"
        Me.MetroTabPage2.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTabPage2.VerticalScrollbarBarColor = True
        Me.MetroTabPage2.VerticalScrollbarHighlightOnWheel = False
        Me.MetroTabPage2.VerticalScrollbarSize = 10
        '
        'ary6
        '
        resources.ApplyResources(Me.ary6, "ary6")
        Me.ary6.Name = "ary6"
        Me.ary6.Style = MetroFramework.MetroColorStyle.Lime
        Me.ary6.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.ary6.UseStyleColors = True
        '
        'ary5
        '
        resources.ApplyResources(Me.ary5, "ary5")
        Me.ary5.Name = "ary5"
        Me.ary5.Style = MetroFramework.MetroColorStyle.Lime
        Me.ary5.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.ary5.UseStyleColors = True
        '
        'ary4
        '
        resources.ApplyResources(Me.ary4, "ary4")
        Me.ary4.Name = "ary4"
        Me.ary4.Style = MetroFramework.MetroColorStyle.Lime
        Me.ary4.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.ary4.UseStyleColors = True
        '
        'arys
        '
        resources.ApplyResources(Me.arys, "arys")
        Me.arys.Name = "arys"
        Me.arys.Style = MetroFramework.MetroColorStyle.Lime
        Me.arys.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.arys.UseStyleColors = True
        '
        'ary3
        '
        resources.ApplyResources(Me.ary3, "ary3")
        Me.ary3.Name = "ary3"
        Me.ary3.Style = MetroFramework.MetroColorStyle.Lime
        Me.ary3.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.ary3.UseStyleColors = True
        '
        'ary2
        '
        resources.ApplyResources(Me.ary2, "ary2")
        Me.ary2.Name = "ary2"
        Me.ary2.Style = MetroFramework.MetroColorStyle.Lime
        Me.ary2.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.ary2.UseStyleColors = True
        '
        'ary1
        '
        resources.ApplyResources(Me.ary1, "ary1")
        Me.ary1.Name = "ary1"
        Me.ary1.Style = MetroFramework.MetroColorStyle.Lime
        Me.ary1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.ary1.UseStyleColors = True
        '
        'MetroLabel6
        '
        resources.ApplyResources(Me.MetroLabel6, "MetroLabel6")
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Style = MetroFramework.MetroColorStyle.Lime
        Me.MetroLabel6.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroButton2
        '
        resources.ApplyResources(Me.MetroButton2, "MetroButton2")
        Me.MetroButton2.Name = "MetroButton2"
        Me.MetroButton2.Style = MetroFramework.MetroColorStyle.Lime
        Me.MetroButton2.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroButton2.UseSelectable = True
        '
        'MetroTile13
        '
        Me.MetroTile13.ActiveControl = Nothing
        Me.MetroTile13.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.MetroTile13, "MetroTile13")
        Me.MetroTile13.Name = "MetroTile13"
        Me.MetroTile13.UseCustomBackColor = True
        Me.MetroTile13.UseSelectable = True
        '
        'frgtxt
        '
        Me.frgtxt.DropDownHeight = 230
        Me.frgtxt.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.frgtxt.FormattingEnabled = True
        resources.ApplyResources(Me.frgtxt, "frgtxt")
        Me.frgtxt.Items.AddRange(New Object() {resources.GetString("frgtxt.Items"), resources.GetString("frgtxt.Items1")})
        Me.frgtxt.Name = "frgtxt"
        Me.frgtxt.Style = MetroFramework.MetroColorStyle.Lime
        Me.frgtxt.Theme = MetroFramework.MetroThemeStyle.Light
        Me.frgtxt.UseSelectable = True
        '
        'MetroLabel5
        '
        resources.ApplyResources(Me.MetroLabel5, "MetroLabel5")
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Style = MetroFramework.MetroColorStyle.Lime
        Me.MetroLabel5.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroLabel4
        '
        resources.ApplyResources(Me.MetroLabel4, "MetroLabel4")
        Me.MetroLabel4.Name = "MetroLabel4"
        Me.MetroLabel4.Style = MetroFramework.MetroColorStyle.Lime
        Me.MetroLabel4.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroToggle1
        '
        resources.ApplyResources(Me.MetroToggle1, "MetroToggle1")
        Me.MetroToggle1.Checked = True
        Me.MetroToggle1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MetroToggle1.Name = "MetroToggle1"
        Me.MetroToggle1.Style = MetroFramework.MetroColorStyle.Lime
        Me.MetroToggle1.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroToggle1.UseSelectable = True
        '
        'MetroTextBox1
        '
        Me.MetroTextBox1.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.MetroTextBox1.Lines = New String(-1) {}
        resources.ApplyResources(Me.MetroTextBox1, "MetroTextBox1")
        Me.MetroTextBox1.MaxLength = 32767
        Me.MetroTextBox1.Name = "MetroTextBox1"
        Me.MetroTextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox1.SelectedText = ""
        Me.MetroTextBox1.Style = MetroFramework.MetroColorStyle.Lime
        Me.MetroTextBox1.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTextBox1.UseSelectable = True
        '
        'MetroLabel3
        '
        resources.ApplyResources(Me.MetroLabel3, "MetroLabel3")
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Style = MetroFramework.MetroColorStyle.Lime
        Me.MetroLabel3.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroTile12
        '
        Me.MetroTile12.ActiveControl = Nothing
        Me.MetroTile12.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.MetroTile12.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.MetroTile12, "MetroTile12")
        Me.MetroTile12.Name = "MetroTile12"
        Me.MetroTile12.UseCustomBackColor = True
        Me.MetroTile12.UseSelectable = True
        '
        'MetroTile11
        '
        Me.MetroTile11.ActiveControl = Nothing
        Me.MetroTile11.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.MetroTile11.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.MetroTile11, "MetroTile11")
        Me.MetroTile11.Name = "MetroTile11"
        Me.MetroTile11.UseCustomBackColor = True
        Me.MetroTile11.UseSelectable = True
        '
        'MetroTile10
        '
        Me.MetroTile10.ActiveControl = Nothing
        Me.MetroTile10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(13, Byte), Integer))
        Me.MetroTile10.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.MetroTile10, "MetroTile10")
        Me.MetroTile10.Name = "MetroTile10"
        Me.MetroTile10.UseCustomBackColor = True
        Me.MetroTile10.UseSelectable = True
        '
        'MetroTile9
        '
        Me.MetroTile9.ActiveControl = Nothing
        Me.MetroTile9.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.MetroTile9.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.MetroTile9, "MetroTile9")
        Me.MetroTile9.Name = "MetroTile9"
        Me.MetroTile9.UseCustomBackColor = True
        Me.MetroTile9.UseSelectable = True
        '
        'MetroTile8
        '
        Me.MetroTile8.ActiveControl = Nothing
        Me.MetroTile8.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MetroTile8.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.MetroTile8, "MetroTile8")
        Me.MetroTile8.Name = "MetroTile8"
        Me.MetroTile8.UseCustomBackColor = True
        Me.MetroTile8.UseSelectable = True
        '
        'MetroTile7
        '
        Me.MetroTile7.ActiveControl = Nothing
        Me.MetroTile7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.MetroTile7.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.MetroTile7, "MetroTile7")
        Me.MetroTile7.Name = "MetroTile7"
        Me.MetroTile7.UseCustomBackColor = True
        Me.MetroTile7.UseSelectable = True
        '
        'MetroTile6
        '
        Me.MetroTile6.ActiveControl = Nothing
        Me.MetroTile6.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.MetroTile6.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.MetroTile6, "MetroTile6")
        Me.MetroTile6.Name = "MetroTile6"
        Me.MetroTile6.UseCustomBackColor = True
        Me.MetroTile6.UseSelectable = True
        '
        'MetroTile5
        '
        Me.MetroTile5.ActiveControl = Nothing
        Me.MetroTile5.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.MetroTile5.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.MetroTile5, "MetroTile5")
        Me.MetroTile5.Name = "MetroTile5"
        Me.MetroTile5.UseCustomBackColor = True
        Me.MetroTile5.UseSelectable = True
        '
        'MetroTile4
        '
        Me.MetroTile4.ActiveControl = Nothing
        Me.MetroTile4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.MetroTile4.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.MetroTile4, "MetroTile4")
        Me.MetroTile4.Name = "MetroTile4"
        Me.MetroTile4.UseCustomBackColor = True
        Me.MetroTile4.UseSelectable = True
        '
        'MetroTile3
        '
        Me.MetroTile3.ActiveControl = Nothing
        Me.MetroTile3.BackColor = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.MetroTile3.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.MetroTile3, "MetroTile3")
        Me.MetroTile3.Name = "MetroTile3"
        Me.MetroTile3.UseCustomBackColor = True
        Me.MetroTile3.UseSelectable = True
        '
        'MetroTile2
        '
        Me.MetroTile2.ActiveControl = Nothing
        Me.MetroTile2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroTile2.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.MetroTile2, "MetroTile2")
        Me.MetroTile2.Name = "MetroTile2"
        Me.MetroTile2.UseCustomBackColor = True
        Me.MetroTile2.UseSelectable = True
        '
        'MetroTile1
        '
        Me.MetroTile1.ActiveControl = Nothing
        Me.MetroTile1.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.MetroTile1.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.MetroTile1, "MetroTile1")
        Me.MetroTile1.Name = "MetroTile1"
        Me.MetroTile1.UseCustomBackColor = True
        Me.MetroTile1.UseSelectable = True
        '
        'MetroLabel2
        '
        resources.ApplyResources(Me.MetroLabel2, "MetroLabel2")
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Style = MetroFramework.MetroColorStyle.Lime
        Me.MetroLabel2.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroButton1
        '
        resources.ApplyResources(Me.MetroButton1, "MetroButton1")
        Me.MetroButton1.Name = "MetroButton1"
        Me.MetroButton1.Style = MetroFramework.MetroColorStyle.Lime
        Me.MetroButton1.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroButton1.UseSelectable = True
        '
        'MetroLabel1
        '
        resources.ApplyResources(Me.MetroLabel1, "MetroLabel1")
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Style = MetroFramework.MetroColorStyle.Lime
        Me.MetroLabel1.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroComboBox1
        '
        Me.MetroComboBox1.DropDownHeight = 230
        Me.MetroComboBox1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.MetroComboBox1.FormattingEnabled = True
        resources.ApplyResources(Me.MetroComboBox1, "MetroComboBox1")
        Me.MetroComboBox1.Name = "MetroComboBox1"
        Me.MetroComboBox1.Style = MetroFramework.MetroColorStyle.Lime
        Me.MetroComboBox1.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroComboBox1.UseSelectable = True
        '
        'MetroComboBox2
        '
        Me.MetroComboBox2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.MetroComboBox2.FormattingEnabled = True
        resources.ApplyResources(Me.MetroComboBox2, "MetroComboBox2")
        Me.MetroComboBox2.Name = "MetroComboBox2"
        Me.MetroComboBox2.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroComboBox2.UseSelectable = True
        '
        'MetroComboBox3
        '
        Me.MetroComboBox3.DropDownHeight = 230
        Me.MetroComboBox3.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.MetroComboBox3.FormattingEnabled = True
        resources.ApplyResources(Me.MetroComboBox3, "MetroComboBox3")
        Me.MetroComboBox3.Name = "MetroComboBox3"
        Me.MetroComboBox3.Style = MetroFramework.MetroColorStyle.Lime
        Me.MetroComboBox3.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroComboBox3.UseSelectable = True
        Me.MetroComboBox3.UseStyleColors = True
        '
        'MetroTabPage3
        '
        Me.MetroTabPage3.Controls.Add(Me.MetroLabel7)
        Me.MetroTabPage3.Controls.Add(Me.MetroLabel10)
        Me.MetroTabPage3.Controls.Add(Me.MetroLabel9)
        Me.MetroTabPage3.HorizontalScrollbarBarColor = True
        Me.MetroTabPage3.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroTabPage3.HorizontalScrollbarSize = 10
        resources.ApplyResources(Me.MetroTabPage3, "MetroTabPage3")
        Me.MetroTabPage3.Name = "MetroTabPage3"
        Me.MetroTabPage3.Style = MetroFramework.MetroColorStyle.Lime
        Me.MetroTabPage3.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTabPage3.VerticalScrollbarBarColor = True
        Me.MetroTabPage3.VerticalScrollbarHighlightOnWheel = False
        Me.MetroTabPage3.VerticalScrollbarSize = 10
        '
        'MetroLabel7
        '
        resources.ApplyResources(Me.MetroLabel7, "MetroLabel7")
        Me.MetroLabel7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MetroLabel7.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel7.Name = "MetroLabel7"
        Me.MetroLabel7.Style = MetroFramework.MetroColorStyle.Lime
        Me.MetroLabel7.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroLabel10
        '
        resources.ApplyResources(Me.MetroLabel10, "MetroLabel10")
        Me.MetroLabel10.Name = "MetroLabel10"
        Me.MetroLabel10.Style = MetroFramework.MetroColorStyle.Lime
        Me.MetroLabel10.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroLabel9
        '
        Me.MetroLabel9.FontSize = MetroFramework.MetroLabelSize.Small
        resources.ApplyResources(Me.MetroLabel9, "MetroLabel9")
        Me.MetroLabel9.Name = "MetroLabel9"
        Me.MetroLabel9.Style = MetroFramework.MetroColorStyle.Lime
        Me.MetroLabel9.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.logo1
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.SELREFEN
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.MetroTabControl1)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Resizable = False
        Me.Style = MetroFramework.MetroColorStyle.Lime
        Me.MetroTabControl1.ResumeLayout(False)
        Me.MetroTabPage1.ResumeLayout(False)
        Me.MetroTabPage2.ResumeLayout(False)
        Me.MetroTabPage2.PerformLayout()
        Me.MetroTabPage3.ResumeLayout(False)
        Me.MetroTabPage3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MetroTabControl1 As MetroFramework.Controls.MetroTabControl
    Friend WithEvents MetroTabPage1 As MetroFramework.Controls.MetroTabPage
    Friend WithEvents MetroTabPage2 As MetroFramework.Controls.MetroTabPage
    Friend WithEvents MetroTabPage3 As MetroFramework.Controls.MetroTabPage
    Friend WithEvents MetroLabel6 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroButton2 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroTile13 As MetroFramework.Controls.MetroTile
    Friend WithEvents frgtxt As MetroFramework.Controls.MetroComboBox
    Friend WithEvents MetroLabel5 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel4 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroToggle1 As MetroFramework.Controls.MetroToggle
    Friend WithEvents MetroTextBox1 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel3 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTile12 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile11 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile10 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile9 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile8 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile7 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile6 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile5 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile4 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile3 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile2 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile1 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroButton1 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroComboBox1 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents MetroComboBox2 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents MetroComboBox3 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents ary6 As MetroFramework.Controls.MetroLabel
    Friend WithEvents ary5 As MetroFramework.Controls.MetroLabel
    Friend WithEvents ary4 As MetroFramework.Controls.MetroLabel
    Friend WithEvents arys As MetroFramework.Controls.MetroLabel
    Friend WithEvents ary3 As MetroFramework.Controls.MetroLabel
    Friend WithEvents ary2 As MetroFramework.Controls.MetroLabel
    Friend WithEvents ary1 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel7 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel8 As MetroFramework.Controls.MetroLabel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents MetroLabel9 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel10 As MetroFramework.Controls.MetroLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
