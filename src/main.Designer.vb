<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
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

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AboutBrinoNoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContactMeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateBrinonoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.maintxt = New System.Windows.Forms.RichTextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PasteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyAllToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormatToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TypeFontsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BoldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnderlineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorFontsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TypeFontsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorLinesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EncryptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DecryptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CleanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeyDigitalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DigitalFingerprintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SignatureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MessageTheCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeyDigitalToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DigitalFingerprintToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SignatureToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContactMeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.pro = New System.Windows.Forms.TextBox()
        Me.tip = New System.Windows.Forms.Label()
        Me.dprotxt = New System.Windows.Forms.TextBox()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.eprotxt = New System.Windows.Forms.TextBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ratxt = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.entim = New System.Windows.Forms.Timer(Me.components)
        Me.detim = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.xx2 = New System.Windows.Forms.TextBox()
        Me.xx1 = New System.Windows.Forms.TextBox()
        Me.xx9 = New System.Windows.Forms.TextBox()
        Me.xx8 = New System.Windows.Forms.TextBox()
        Me.xx7 = New System.Windows.Forms.TextBox()
        Me.xx6 = New System.Windows.Forms.TextBox()
        Me.xx5 = New System.Windows.Forms.TextBox()
        Me.xx4 = New System.Windows.Forms.TextBox()
        Me.xx3 = New System.Windows.Forms.TextBox()
        Me.xx0 = New System.Windows.Forms.TextBox()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.zz4 = New System.Windows.Forms.TextBox()
        Me.zz3 = New System.Windows.Forms.TextBox()
        Me.zz2 = New System.Windows.Forms.TextBox()
        Me.zz1 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.zz0 = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.vv4 = New System.Windows.Forms.TextBox()
        Me.vv3 = New System.Windows.Forms.TextBox()
        Me.vv2 = New System.Windows.Forms.TextBox()
        Me.vv1 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.vv0 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.he = New System.Windows.Forms.Label()
        Me.openFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.saveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.prnDoc = New System.Drawing.Printing.PrintDocument()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.debot = New System.Windows.Forms.Button()
        Me.encbot = New System.Windows.Forms.Button()
        Me.patxt = New System.Windows.Forms.TextBox()
        Me.GroupBox2.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.ContextMenuStrip = Me.ContextMenuStrip2
        Me.GroupBox2.Controls.Add(Me.Button28)
        Me.GroupBox2.Controls.Add(Me.maintxt)
        Me.GroupBox2.Controls.Add(Me.Button20)
        Me.GroupBox2.Controls.Add(Me.Button19)
        Me.GroupBox2.Controls.Add(Me.Button18)
        Me.GroupBox2.Controls.Add(Me.Button17)
        Me.GroupBox2.Controls.Add(Me.Button16)
        Me.GroupBox2.Controls.Add(Me.Button15)
        Me.GroupBox2.Controls.Add(Me.Button14)
        Me.GroupBox2.Controls.Add(Me.Button11)
        Me.GroupBox2.Controls.Add(Me.Button10)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.Button7)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 201)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(766, 254)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Message / Symbols"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutBrinoNoToolStripMenuItem, Me.ContactMeToolStripMenuItem1, Me.UpdateBrinonoToolStripMenuItem, Me.ExitToolStripMenuItem1})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(137, 92)
        '
        'AboutBrinoNoToolStripMenuItem
        '
        Me.AboutBrinoNoToolStripMenuItem.Image = My.Resources.Resources._1296591334_Default_Icon
        Me.AboutBrinoNoToolStripMenuItem.Name = "AboutBrinoNoToolStripMenuItem"
        Me.AboutBrinoNoToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.AboutBrinoNoToolStripMenuItem.Text = "About BrinoNo"
        '
        'ContactMeToolStripMenuItem1
        '
        Me.ContactMeToolStripMenuItem1.Image = My.Resources.Resources._1296591355_folder_with_file
        Me.ContactMeToolStripMenuItem1.Name = "ContactMeToolStripMenuItem1"
        Me.ContactMeToolStripMenuItem1.Size = New System.Drawing.Size(136, 22)
        Me.ContactMeToolStripMenuItem1.Text = "Contact Me"
        '
        'UpdateBrinonoToolStripMenuItem
        '
        Me.UpdateBrinonoToolStripMenuItem.Image = My.Resources.Resources._1296494794_kaboodleloop
        Me.UpdateBrinonoToolStripMenuItem.Name = "UpdateBrinonoToolStripMenuItem"
        Me.UpdateBrinonoToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.UpdateBrinonoToolStripMenuItem.Text = "Update Brinono"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Image = My.Resources.Resources._1296494829_exit
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(136, 22)
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'Button28
        '
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Location = New System.Drawing.Point(654, 19)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(102, 39)
        Me.Button28.TabIndex = 24
        Me.Button28.Text = ">> More"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'maintxt
        '
        Me.maintxt.ContextMenuStrip = Me.ContextMenuStrip1
        Me.maintxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.maintxt.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.maintxt.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.maintxt.Location = New System.Drawing.Point(7, 64)
        Me.maintxt.Name = "maintxt"
        Me.maintxt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.maintxt.ShowSelectionMargin = True
        Me.maintxt.Size = New System.Drawing.Size(753, 184)
        Me.maintxt.TabIndex = 16
        Me.maintxt.Text = ""
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PasteToolStripMenuItem1, Me.CutToolStripMenuItem1, Me.CopyToolStripMenuItem1, Me.CopyAllToolStripMenuItem1, Me.PrintToolStripMenuItem1, Me.FormatToolStripMenuItem1, Me.AboutToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.ShowCheckMargin = True
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(143, 158)
        Me.ContextMenuStrip1.Text = "BrinoNo Menu"
        '
        'PasteToolStripMenuItem1
        '
        Me.PasteToolStripMenuItem1.Image = My.Resources.Resources.pas
        Me.PasteToolStripMenuItem1.Name = "PasteToolStripMenuItem1"
        Me.PasteToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.PasteToolStripMenuItem1.Text = " Paste"
        '
        'CutToolStripMenuItem1
        '
        Me.CutToolStripMenuItem1.Image = My.Resources.Resources.cut
        Me.CutToolStripMenuItem1.Name = "CutToolStripMenuItem1"
        Me.CutToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.CutToolStripMenuItem1.Text = " Cut"
        '
        'CopyToolStripMenuItem1
        '
        Me.CopyToolStripMenuItem1.Image = My.Resources.Resources.cop
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.CopyToolStripMenuItem1.Text = " Copy"
        '
        'CopyAllToolStripMenuItem1
        '
        Me.CopyAllToolStripMenuItem1.Image = My.Resources.Resources.cop
        Me.CopyAllToolStripMenuItem1.Name = "CopyAllToolStripMenuItem1"
        Me.CopyAllToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.CopyAllToolStripMenuItem1.Text = " Copy all"
        '
        'PrintToolStripMenuItem1
        '
        Me.PrintToolStripMenuItem1.Image = My.Resources.Resources.po
        Me.PrintToolStripMenuItem1.Name = "PrintToolStripMenuItem1"
        Me.PrintToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.PrintToolStripMenuItem1.Text = " Print"
        '
        'FormatToolStripMenuItem1
        '
        Me.FormatToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TypeFontsToolStripMenuItem1, Me.ColorFontsToolStripMenuItem})
        Me.FormatToolStripMenuItem1.Image = My.Resources.Resources.fo
        Me.FormatToolStripMenuItem1.Name = "FormatToolStripMenuItem1"
        Me.FormatToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.FormatToolStripMenuItem1.Text = " Format"
        '
        'TypeFontsToolStripMenuItem1
        '
        Me.TypeFontsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BoldToolStripMenuItem, Me.UnderlineToolStripMenuItem, Me.MoreToolStripMenuItem})
        Me.TypeFontsToolStripMenuItem1.Image = My.Resources.Resources.fo
        Me.TypeFontsToolStripMenuItem1.Name = "TypeFontsToolStripMenuItem1"
        Me.TypeFontsToolStripMenuItem1.Size = New System.Drawing.Size(136, 22)
        Me.TypeFontsToolStripMenuItem1.Text = " Type fonts"
        '
        'BoldToolStripMenuItem
        '
        Me.BoldToolStripMenuItem.Image = My.Resources.Resources.b
        Me.BoldToolStripMenuItem.Name = "BoldToolStripMenuItem"
        Me.BoldToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.BoldToolStripMenuItem.Text = "Bold"
        '
        'UnderlineToolStripMenuItem
        '
        Me.UnderlineToolStripMenuItem.Image = My.Resources.Resources.u
        Me.UnderlineToolStripMenuItem.Name = "UnderlineToolStripMenuItem"
        Me.UnderlineToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.UnderlineToolStripMenuItem.Text = "Underline"
        '
        'MoreToolStripMenuItem
        '
        Me.MoreToolStripMenuItem.Name = "MoreToolStripMenuItem"
        Me.MoreToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.MoreToolStripMenuItem.Text = "More>>"
        '
        'ColorFontsToolStripMenuItem
        '
        Me.ColorFontsToolStripMenuItem.Image = My.Resources.Resources.fo
        Me.ColorFontsToolStripMenuItem.Name = "ColorFontsToolStripMenuItem"
        Me.ColorFontsToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.ColorFontsToolStripMenuItem.Text = " Color fonts"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Image = My.Resources.Resources.dh
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'Button20
        '
        Me.Button20.AutoSize = True
        Me.Button20.Image = My.Resources.Resources.all
        Me.Button20.Location = New System.Drawing.Point(611, 19)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(37, 39)
        Me.Button20.TabIndex = 15
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.AutoSize = True
        Me.Button19.Image = My.Resources.Resources.fo
        Me.Button19.Location = New System.Drawing.Point(568, 19)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(37, 39)
        Me.Button19.TabIndex = 14
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.AutoSize = True
        Me.Button18.Image = My.Resources.Resources.u
        Me.Button18.Location = New System.Drawing.Point(525, 19)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(37, 39)
        Me.Button18.TabIndex = 13
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.AutoSize = True
        Me.Button17.Image = My.Resources.Resources.i
        Me.Button17.Location = New System.Drawing.Point(482, 19)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(37, 39)
        Me.Button17.TabIndex = 12
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.AutoSize = True
        Me.Button16.Image = My.Resources.Resources.b
        Me.Button16.Location = New System.Drawing.Point(439, 19)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(37, 39)
        Me.Button16.TabIndex = 11
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.AutoSize = True
        Me.Button15.Image = My.Resources.Resources.col
        Me.Button15.Location = New System.Drawing.Point(396, 19)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(37, 39)
        Me.Button15.TabIndex = 10
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.AutoSize = True
        Me.Button14.Image = My.Resources.Resources.rih
        Me.Button14.Location = New System.Drawing.Point(353, 19)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(37, 39)
        Me.Button14.TabIndex = 9
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.AutoSize = True
        Me.Button11.Image = My.Resources.Resources.cen
        Me.Button11.Location = New System.Drawing.Point(310, 19)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(37, 39)
        Me.Button11.TabIndex = 8
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.AutoSize = True
        Me.Button10.Image = My.Resources.Resources.lef
        Me.Button10.Location = New System.Drawing.Point(267, 19)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(37, 39)
        Me.Button10.TabIndex = 7
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.AutoSize = True
        Me.Button9.Image = My.Resources.Resources.pas
        Me.Button9.Location = New System.Drawing.Point(224, 19)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(37, 39)
        Me.Button9.TabIndex = 6
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.AutoSize = True
        Me.Button8.Image = My.Resources.Resources.cut
        Me.Button8.Location = New System.Drawing.Point(181, 19)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(37, 39)
        Me.Button8.TabIndex = 5
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.AutoSize = True
        Me.Button7.Image = My.Resources.Resources.cop
        Me.Button7.Location = New System.Drawing.Point(138, 19)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(37, 39)
        Me.Button7.TabIndex = 4
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.AutoSize = True
        Me.Button5.Image = My.Resources.Resources.po
        Me.Button5.Location = New System.Drawing.Point(95, 19)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(37, 39)
        Me.Button5.TabIndex = 3
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.AutoSize = True
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(52, 19)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(37, 39)
        Me.Button3.TabIndex = 2
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.AutoSize = True
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(9, 19)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(37, 39)
        Me.Button2.TabIndex = 1
        Me.Button2.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.FileToolStripMenuItem1, Me.EditToolStripMenuItem, Me.FormatToolStripMenuItem, Me.ActivityToolStripMenuItem, Me.CleanToolStripMenuItem, Me.HideToolStripMenuItem, Me.HelpToolStripMenuItem, Me.UpdateToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(781, 24)
        Me.MenuStrip1.TabIndex = 5
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(12, 20)
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.PrintToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem1.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = My.Resources.Resources.op1
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.OpenToolStripMenuItem.Text = " Open *.txt"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = My.Resources.Resources.sa
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.SaveToolStripMenuItem.Text = " Save *.txt"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = My.Resources.Resources.po
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.PrintToolStripMenuItem.Text = " Print"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.ex
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.ExitToolStripMenuItem.Text = " Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem, Me.CopyAllToolStripMenuItem, Me.PasteToolStripMenuItem, Me.CutToolStripMenuItem, Me.SelectAllToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.EditToolStripMenuItem.Text = " Edit"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = My.Resources.Resources.cop
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.CopyToolStripMenuItem.Text = " Copy"
        '
        'CopyAllToolStripMenuItem
        '
        Me.CopyAllToolStripMenuItem.Image = My.Resources.Resources.cop
        Me.CopyAllToolStripMenuItem.Name = "CopyAllToolStripMenuItem"
        Me.CopyAllToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.CopyAllToolStripMenuItem.Text = " Copy all"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = My.Resources.Resources.pas
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.PasteToolStripMenuItem.Text = " Paste"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = My.Resources.Resources.cut
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.CutToolStripMenuItem.Text = " Cut"
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select all"
        '
        'FormatToolStripMenuItem
        '
        Me.FormatToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TypeFontsToolStripMenuItem, Me.ColorLinesToolStripMenuItem})
        Me.FormatToolStripMenuItem.Name = "FormatToolStripMenuItem"
        Me.FormatToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.FormatToolStripMenuItem.Text = "Format"
        '
        'TypeFontsToolStripMenuItem
        '
        Me.TypeFontsToolStripMenuItem.Image = My.Resources.Resources.fo
        Me.TypeFontsToolStripMenuItem.Name = "TypeFontsToolStripMenuItem"
        Me.TypeFontsToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.TypeFontsToolStripMenuItem.Text = " Type fonts"
        '
        'ColorLinesToolStripMenuItem
        '
        Me.ColorLinesToolStripMenuItem.Image = My.Resources.Resources.col
        Me.ColorLinesToolStripMenuItem.Name = "ColorLinesToolStripMenuItem"
        Me.ColorLinesToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.ColorLinesToolStripMenuItem.Text = " Color fonts"
        '
        'ActivityToolStripMenuItem
        '
        Me.ActivityToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EncryptToolStripMenuItem, Me.DecryptToolStripMenuItem})
        Me.ActivityToolStripMenuItem.Name = "ActivityToolStripMenuItem"
        Me.ActivityToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ActivityToolStripMenuItem.Text = " Activity"
        '
        'EncryptToolStripMenuItem
        '
        Me.EncryptToolStripMenuItem.Enabled = False
        Me.EncryptToolStripMenuItem.Image = My.Resources.Resources.de
        Me.EncryptToolStripMenuItem.Name = "EncryptToolStripMenuItem"
        Me.EncryptToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.EncryptToolStripMenuItem.Text = " Encrypt"
        '
        'DecryptToolStripMenuItem
        '
        Me.DecryptToolStripMenuItem.Enabled = False
        Me.DecryptToolStripMenuItem.Image = My.Resources.Resources.eb
        Me.DecryptToolStripMenuItem.Name = "DecryptToolStripMenuItem"
        Me.DecryptToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.DecryptToolStripMenuItem.Text = " Decrypt"
        '
        'CleanToolStripMenuItem
        '
        Me.CleanToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KeyDigitalToolStripMenuItem, Me.DigitalFingerprintToolStripMenuItem, Me.SignatureToolStripMenuItem, Me.MessageTheCodeToolStripMenuItem, Me.AllToolStripMenuItem})
        Me.CleanToolStripMenuItem.Name = "CleanToolStripMenuItem"
        Me.CleanToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.CleanToolStripMenuItem.Text = " Clean"
        '
        'KeyDigitalToolStripMenuItem
        '
        Me.KeyDigitalToolStripMenuItem.Name = "KeyDigitalToolStripMenuItem"
        Me.KeyDigitalToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.KeyDigitalToolStripMenuItem.Text = "Key digital"
        '
        'DigitalFingerprintToolStripMenuItem
        '
        Me.DigitalFingerprintToolStripMenuItem.Name = "DigitalFingerprintToolStripMenuItem"
        Me.DigitalFingerprintToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DigitalFingerprintToolStripMenuItem.Text = " Digital fingerprint"
        '
        'SignatureToolStripMenuItem
        '
        Me.SignatureToolStripMenuItem.Name = "SignatureToolStripMenuItem"
        Me.SignatureToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SignatureToolStripMenuItem.Text = " Signature"
        '
        'MessageTheCodeToolStripMenuItem
        '
        Me.MessageTheCodeToolStripMenuItem.Name = "MessageTheCodeToolStripMenuItem"
        Me.MessageTheCodeToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.MessageTheCodeToolStripMenuItem.Text = " Message - the code"
        '
        'AllToolStripMenuItem
        '
        Me.AllToolStripMenuItem.Name = "AllToolStripMenuItem"
        Me.AllToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AllToolStripMenuItem.Text = "All"
        '
        'HideToolStripMenuItem
        '
        Me.HideToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KeyDigitalToolStripMenuItem1, Me.DigitalFingerprintToolStripMenuItem1, Me.SignatureToolStripMenuItem1})
        Me.HideToolStripMenuItem.Name = "HideToolStripMenuItem"
        Me.HideToolStripMenuItem.Size = New System.Drawing.Size(81, 20)
        Me.HideToolStripMenuItem.Text = " Hide/Show"
        '
        'KeyDigitalToolStripMenuItem1
        '
        Me.KeyDigitalToolStripMenuItem1.Name = "KeyDigitalToolStripMenuItem1"
        Me.KeyDigitalToolStripMenuItem1.Size = New System.Drawing.Size(170, 22)
        Me.KeyDigitalToolStripMenuItem1.Text = " Key digital"
        '
        'DigitalFingerprintToolStripMenuItem1
        '
        Me.DigitalFingerprintToolStripMenuItem1.Name = "DigitalFingerprintToolStripMenuItem1"
        Me.DigitalFingerprintToolStripMenuItem1.Size = New System.Drawing.Size(170, 22)
        Me.DigitalFingerprintToolStripMenuItem1.Text = " Digital fingerprint"
        '
        'SignatureToolStripMenuItem1
        '
        Me.SignatureToolStripMenuItem1.Name = "SignatureToolStripMenuItem1"
        Me.SignatureToolStripMenuItem1.Size = New System.Drawing.Size(170, 22)
        Me.SignatureToolStripMenuItem1.Text = " Signature"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ContactMeToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.HelpToolStripMenuItem.Text = " Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = My.Resources.Resources.dh
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.AboutToolStripMenuItem.Text = " About"
        '
        'ContactMeToolStripMenuItem
        '
        Me.ContactMeToolStripMenuItem.Name = "ContactMeToolStripMenuItem"
        Me.ContactMeToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.ContactMeToolStripMenuItem.Text = " Contact me"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.UpdateToolStripMenuItem.Text = "Update"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.ListBox4)
        Me.GroupBox4.Controls.Add(Me.pro)
        Me.GroupBox4.Controls.Add(Me.tip)
        Me.GroupBox4.Controls.Add(Me.dprotxt)
        Me.GroupBox4.Controls.Add(Me.ProgressBar2)
        Me.GroupBox4.Controls.Add(Me.eprotxt)
        Me.GroupBox4.Controls.Add(Me.ProgressBar1)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.ListBox3)
        Me.GroupBox4.Controls.Add(Me.ListBox2)
        Me.GroupBox4.Controls.Add(Me.ratxt)
        Me.GroupBox4.Controls.Add(Me.ListBox1)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 501)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(758, 104)
        Me.GroupBox4.TabIndex = 18
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "processing"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label8.Location = New System.Drawing.Point(414, 61)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 17)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "Total"
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(264, 16)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.ScrollAlwaysVisible = True
        Me.ListBox4.Size = New System.Drawing.Size(80, 82)
        Me.ListBox4.TabIndex = 26
        '
        'pro
        '
        Me.pro.Location = New System.Drawing.Point(717, -5)
        Me.pro.Name = "pro"
        Me.pro.Size = New System.Drawing.Size(20, 20)
        Me.pro.TabIndex = 22
        Me.pro.Text = "0"
        Me.pro.Visible = False
        '
        'tip
        '
        Me.tip.AutoSize = True
        Me.tip.Font = New System.Drawing.Font("Tahoma", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.tip.ForeColor = System.Drawing.Color.Red
        Me.tip.Location = New System.Drawing.Point(454, 16)
        Me.tip.Name = "tip"
        Me.tip.Size = New System.Drawing.Size(170, 17)
        Me.tip.TabIndex = 25
        Me.tip.Text = "Loading Matrix1..Wait..."
        '
        'dprotxt
        '
        Me.dprotxt.Location = New System.Drawing.Point(641, -6)
        Me.dprotxt.Name = "dprotxt"
        Me.dprotxt.Size = New System.Drawing.Size(59, 20)
        Me.dprotxt.TabIndex = 21
        Me.dprotxt.Text = "-5"
        Me.dprotxt.Visible = False
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(458, 61)
        Me.ProgressBar2.Maximum = 174
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(285, 17)
        Me.ProgressBar2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar2.TabIndex = 24
        '
        'eprotxt
        '
        Me.eprotxt.Location = New System.Drawing.Point(576, -7)
        Me.eprotxt.Name = "eprotxt"
        Me.eprotxt.Size = New System.Drawing.Size(59, 20)
        Me.eprotxt.TabIndex = 20
        Me.eprotxt.Text = "-5"
        Me.eprotxt.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(458, 38)
        Me.ProgressBar1.Maximum = 84
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(285, 17)
        Me.ProgressBar1.TabIndex = 22
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(413, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 17)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Level"
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(178, 16)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.ScrollAlwaysVisible = True
        Me.ListBox3.Size = New System.Drawing.Size(80, 82)
        Me.ListBox3.TabIndex = 18
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(92, 16)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.ScrollAlwaysVisible = True
        Me.ListBox2.Size = New System.Drawing.Size(80, 82)
        Me.ListBox2.TabIndex = 17
        '
        'ratxt
        '
        Me.ratxt.Location = New System.Drawing.Point(507, -7)
        Me.ratxt.Name = "ratxt"
        Me.ratxt.Size = New System.Drawing.Size(63, 20)
        Me.ratxt.TabIndex = 19
        Me.ratxt.Text = "ratxt"
        Me.ratxt.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(6, 16)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.ScrollAlwaysVisible = True
        Me.ListBox1.Size = New System.Drawing.Size(80, 82)
        Me.ListBox1.TabIndex = 16
        '
        'entim
        '
        Me.entim.Interval = 999
        '
        'detim
        '
        Me.detim.Interval = 999
        '
        'GroupBox3
        '
        Me.GroupBox3.ContextMenuStrip = Me.ContextMenuStrip2
        Me.GroupBox3.Controls.Add(Me.PictureBox5)
        Me.GroupBox3.Controls.Add(Me.PictureBox4)
        Me.GroupBox3.Controls.Add(Me.ComboBox2)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Location = New System.Drawing.Point(526, 19)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(230, 79)
        Me.GroupBox3.TabIndex = 35
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Settings"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources._set
        Me.PictureBox5.Location = New System.Drawing.Point(9, 49)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(23, 22)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 6
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.re
        Me.PictureBox4.Location = New System.Drawing.Point(9, 21)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(23, 22)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 5
        Me.PictureBox4.TabStop = False
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Binary Code", "ASCII Code"})
        Me.ComboBox2.Location = New System.Drawing.Point(128, 50)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(86, 21)
        Me.ComboBox2.TabIndex = 4
        Me.ComboBox2.Text = "Binary Code"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(38, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Encryption Type"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(34, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(108, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Repeated encryption"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"4", "5", "6", "More>>"})
        Me.ComboBox1.Location = New System.Drawing.Point(148, 18)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(55, 21)
        Me.ComboBox1.TabIndex = 1
        Me.ComboBox1.Text = "4"
        '
        'GroupBox5
        '
        Me.GroupBox5.ContextMenuStrip = Me.ContextMenuStrip2
        Me.GroupBox5.Controls.Add(Me.xx2)
        Me.GroupBox5.Controls.Add(Me.xx1)
        Me.GroupBox5.Controls.Add(Me.xx9)
        Me.GroupBox5.Controls.Add(Me.xx8)
        Me.GroupBox5.Controls.Add(Me.xx7)
        Me.GroupBox5.Controls.Add(Me.xx6)
        Me.GroupBox5.Controls.Add(Me.xx5)
        Me.GroupBox5.Controls.Add(Me.xx4)
        Me.GroupBox5.Controls.Add(Me.xx3)
        Me.GroupBox5.Controls.Add(Me.xx0)
        Me.GroupBox5.Controls.Add(Me.Button22)
        Me.GroupBox5.Controls.Add(Me.Button21)
        Me.GroupBox5.Controls.Add(Me.PictureBox1)
        Me.GroupBox5.Controls.Add(Me.Button1)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(503, 50)
        Me.GroupBox5.TabIndex = 36
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Key Digital"
        '
        'xx2
        '
        Me.xx2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.xx2.Location = New System.Drawing.Point(107, 19)
        Me.xx2.MaxLength = 1
        Me.xx2.Name = "xx2"
        Me.xx2.Size = New System.Drawing.Size(24, 24)
        Me.xx2.TabIndex = 53
        Me.xx2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'xx1
        '
        Me.xx1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.xx1.Location = New System.Drawing.Point(77, 19)
        Me.xx1.MaxLength = 1
        Me.xx1.Name = "xx1"
        Me.xx1.Size = New System.Drawing.Size(24, 24)
        Me.xx1.TabIndex = 52
        Me.xx1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'xx9
        '
        Me.xx9.BackColor = System.Drawing.Color.Red
        Me.xx9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.xx9.Location = New System.Drawing.Point(317, 19)
        Me.xx9.MaxLength = 1
        Me.xx9.Name = "xx9"
        Me.xx9.Size = New System.Drawing.Size(24, 24)
        Me.xx9.TabIndex = 46
        Me.xx9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'xx8
        '
        Me.xx8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.xx8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.xx8.Location = New System.Drawing.Point(287, 19)
        Me.xx8.MaxLength = 1
        Me.xx8.Name = "xx8"
        Me.xx8.Size = New System.Drawing.Size(24, 24)
        Me.xx8.TabIndex = 49
        Me.xx8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'xx7
        '
        Me.xx7.BackColor = System.Drawing.Color.Yellow
        Me.xx7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.xx7.Location = New System.Drawing.Point(257, 19)
        Me.xx7.MaxLength = 1
        Me.xx7.Name = "xx7"
        Me.xx7.Size = New System.Drawing.Size(24, 24)
        Me.xx7.TabIndex = 48
        Me.xx7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'xx6
        '
        Me.xx6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.xx6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.xx6.Location = New System.Drawing.Point(227, 19)
        Me.xx6.MaxLength = 1
        Me.xx6.Name = "xx6"
        Me.xx6.Size = New System.Drawing.Size(24, 24)
        Me.xx6.TabIndex = 51
        Me.xx6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'xx5
        '
        Me.xx5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.xx5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.xx5.Location = New System.Drawing.Point(197, 19)
        Me.xx5.MaxLength = 1
        Me.xx5.Name = "xx5"
        Me.xx5.Size = New System.Drawing.Size(24, 24)
        Me.xx5.TabIndex = 50
        Me.xx5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'xx4
        '
        Me.xx4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.xx4.Location = New System.Drawing.Point(167, 19)
        Me.xx4.MaxLength = 1
        Me.xx4.Name = "xx4"
        Me.xx4.Size = New System.Drawing.Size(24, 24)
        Me.xx4.TabIndex = 47
        Me.xx4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'xx3
        '
        Me.xx3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.xx3.Location = New System.Drawing.Point(137, 19)
        Me.xx3.MaxLength = 1
        Me.xx3.Name = "xx3"
        Me.xx3.Size = New System.Drawing.Size(24, 24)
        Me.xx3.TabIndex = 44
        Me.xx3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'xx0
        '
        Me.xx0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.xx0.Location = New System.Drawing.Point(47, 19)
        Me.xx0.MaxLength = 1
        Me.xx0.Name = "xx0"
        Me.xx0.Size = New System.Drawing.Size(24, 24)
        Me.xx0.TabIndex = 42
        Me.xx0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button22
        '
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Image = My.Resources.Resources.pasaa
        Me.Button22.Location = New System.Drawing.Point(455, 10)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(35, 34)
        Me.Button22.TabIndex = 41
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Image = My.Resources.Resources.cl
        Me.Button21.Location = New System.Drawing.Point(414, 10)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(35, 34)
        Me.Button21.TabIndex = 40
        Me.Button21.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(6, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(28, 24)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 39
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(347, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 23)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = ">> More"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.ContextMenuStrip = Me.ContextMenuStrip2
        Me.GroupBox6.Controls.Add(Me.Button23)
        Me.GroupBox6.Controls.Add(Me.Button24)
        Me.GroupBox6.Controls.Add(Me.PictureBox2)
        Me.GroupBox6.Controls.Add(Me.zz4)
        Me.GroupBox6.Controls.Add(Me.zz3)
        Me.GroupBox6.Controls.Add(Me.zz2)
        Me.GroupBox6.Controls.Add(Me.zz1)
        Me.GroupBox6.Controls.Add(Me.Button4)
        Me.GroupBox6.Controls.Add(Me.zz0)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 68)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(351, 50)
        Me.GroupBox6.TabIndex = 37
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Digital Fingerprint"
        '
        'Button23
        '
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Image = My.Resources.Resources.pasaa
        Me.Button23.Location = New System.Drawing.Point(304, 10)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(35, 34)
        Me.Button23.TabIndex = 43
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Image = My.Resources.Resources.cl
        Me.Button24.Location = New System.Drawing.Point(263, 10)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(35, 34)
        Me.Button24.TabIndex = 42
        Me.Button24.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(6, 21)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(28, 23)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 40
        Me.PictureBox2.TabStop = False
        '
        'zz4
        '
        Me.zz4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.zz4.Location = New System.Drawing.Point(167, 20)
        Me.zz4.MaxLength = 1
        Me.zz4.Name = "zz4"
        Me.zz4.Size = New System.Drawing.Size(24, 24)
        Me.zz4.TabIndex = 25
        Me.zz4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zz3
        '
        Me.zz3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.zz3.Location = New System.Drawing.Point(137, 20)
        Me.zz3.MaxLength = 1
        Me.zz3.Name = "zz3"
        Me.zz3.Size = New System.Drawing.Size(24, 24)
        Me.zz3.TabIndex = 26
        Me.zz3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zz2
        '
        Me.zz2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.zz2.Location = New System.Drawing.Point(107, 20)
        Me.zz2.MaxLength = 1
        Me.zz2.Name = "zz2"
        Me.zz2.Size = New System.Drawing.Size(24, 24)
        Me.zz2.TabIndex = 27
        Me.zz2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'zz1
        '
        Me.zz1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.zz1.Location = New System.Drawing.Point(77, 20)
        Me.zz1.MaxLength = 1
        Me.zz1.Name = "zz1"
        Me.zz1.Size = New System.Drawing.Size(24, 24)
        Me.zz1.TabIndex = 24
        Me.zz1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(197, 20)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(58, 23)
        Me.Button4.TabIndex = 23
        Me.Button4.Text = ">> More"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'zz0
        '
        Me.zz0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.zz0.Location = New System.Drawing.Point(47, 20)
        Me.zz0.MaxLength = 1
        Me.zz0.Name = "zz0"
        Me.zz0.Size = New System.Drawing.Size(24, 24)
        Me.zz0.TabIndex = 22
        Me.zz0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox7
        '
        Me.GroupBox7.ContextMenuStrip = Me.ContextMenuStrip2
        Me.GroupBox7.Controls.Add(Me.Button25)
        Me.GroupBox7.Controls.Add(Me.Button26)
        Me.GroupBox7.Controls.Add(Me.PictureBox3)
        Me.GroupBox7.Controls.Add(Me.vv4)
        Me.GroupBox7.Controls.Add(Me.vv3)
        Me.GroupBox7.Controls.Add(Me.vv2)
        Me.GroupBox7.Controls.Add(Me.vv1)
        Me.GroupBox7.Controls.Add(Me.Button6)
        Me.GroupBox7.Controls.Add(Me.vv0)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 118)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(351, 50)
        Me.GroupBox7.TabIndex = 38
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Signature"
        Me.GroupBox7.UseCompatibleTextRendering = True
        '
        'Button25
        '
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Image = My.Resources.Resources.pasaa
        Me.Button25.Location = New System.Drawing.Point(304, 8)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(35, 34)
        Me.Button25.TabIndex = 46
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Image = My.Resources.Resources.cl
        Me.Button26.Location = New System.Drawing.Point(263, 9)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(35, 34)
        Me.Button26.TabIndex = 45
        Me.Button26.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(6, 17)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(28, 27)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 41
        Me.PictureBox3.TabStop = False
        '
        'vv4
        '
        Me.vv4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.vv4.Location = New System.Drawing.Point(167, 19)
        Me.vv4.MaxLength = 1
        Me.vv4.Name = "vv4"
        Me.vv4.Size = New System.Drawing.Size(24, 24)
        Me.vv4.TabIndex = 37
        Me.vv4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vv3
        '
        Me.vv3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.vv3.Location = New System.Drawing.Point(137, 19)
        Me.vv3.MaxLength = 1
        Me.vv3.Name = "vv3"
        Me.vv3.Size = New System.Drawing.Size(24, 24)
        Me.vv3.TabIndex = 38
        Me.vv3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vv2
        '
        Me.vv2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.vv2.Location = New System.Drawing.Point(107, 19)
        Me.vv2.MaxLength = 1
        Me.vv2.Name = "vv2"
        Me.vv2.Size = New System.Drawing.Size(24, 24)
        Me.vv2.TabIndex = 39
        Me.vv2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vv1
        '
        Me.vv1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.vv1.Location = New System.Drawing.Point(77, 19)
        Me.vv1.MaxLength = 1
        Me.vv1.Name = "vv1"
        Me.vv1.Size = New System.Drawing.Size(24, 24)
        Me.vv1.TabIndex = 36
        Me.vv1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(197, 19)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(58, 23)
        Me.Button6.TabIndex = 35
        Me.Button6.Text = ">> More"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'vv0
        '
        Me.vv0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.vv0.Location = New System.Drawing.Point(47, 19)
        Me.vv0.MaxLength = 1
        Me.vv0.Name = "vv0"
        Me.vv0.Size = New System.Drawing.Size(24, 24)
        Me.vv0.TabIndex = 34
        Me.vv0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.GroupBox1.Controls.Add(Me.GroupBox8)
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(766, 174)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.PictureBox6)
        Me.GroupBox8.Controls.Add(Me.he)
        Me.GroupBox8.Location = New System.Drawing.Point(527, 104)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(229, 64)
        Me.GroupBox8.TabIndex = 39
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Help"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.dh
        Me.PictureBox6.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 1
        Me.PictureBox6.TabStop = False
        '
        'he
        '
        Me.he.ContextMenuStrip = Me.ContextMenuStrip2
        Me.he.ForeColor = System.Drawing.Color.Maroon
        Me.he.Location = New System.Drawing.Point(49, 14)
        Me.he.Name = "he"
        Me.he.Size = New System.Drawing.Size(170, 42)
        Me.he.TabIndex = 0
        Me.he.Text = "Place the mouse on the icon to help"
        '
        'openFileDialog1
        '
        Me.openFileDialog1.DefaultExt = "*.txt"
        Me.openFileDialog1.FileName = "myfile.txt"
        Me.openFileDialog1.InitialDirectory = "c:\"
        Me.openFileDialog1.Title = "Open a Text File"
        '
        'saveFileDialog1
        '
        Me.saveFileDialog1.DefaultExt = "*.txt"
        Me.saveFileDialog1.FileName = "myfile.txt"
        Me.saveFileDialog1.InitialDirectory = "c:\"
        Me.saveFileDialog1.Title = "Save Text File"
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.White
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Image = My.Resources.Resources.fe
        Me.Button27.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button27.Location = New System.Drawing.Point(196, 461)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(136, 35)
        Me.Button27.TabIndex = 25
        Me.Button27.Text = "Add document"
        Me.Button27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.White
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Image = My.Resources.Resources.ex
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button12.Location = New System.Drawing.Point(688, 461)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(86, 35)
        Me.Button12.TabIndex = 24
        Me.Button12.Text = "     Exit"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.White
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Image = My.Resources.Resources._new
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button13.Location = New System.Drawing.Point(596, 461)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(86, 35)
        Me.Button13.TabIndex = 23
        Me.Button13.Text = "      New"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'debot
        '
        Me.debot.BackColor = System.Drawing.Color.White
        Me.debot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.debot.Image = My.Resources.Resources.eb
        Me.debot.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.debot.Location = New System.Drawing.Point(104, 461)
        Me.debot.Name = "debot"
        Me.debot.Size = New System.Drawing.Size(86, 35)
        Me.debot.TabIndex = 2
        Me.debot.Text = "Decrypt"
        Me.debot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.debot.UseVisualStyleBackColor = False
        '
        'encbot
        '
        Me.encbot.BackColor = System.Drawing.Color.White
        Me.encbot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.encbot.Image = My.Resources.Resources.de
        Me.encbot.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.encbot.Location = New System.Drawing.Point(12, 461)
        Me.encbot.Name = "encbot"
        Me.encbot.Size = New System.Drawing.Size(86, 35)
        Me.encbot.TabIndex = 1
        Me.encbot.Text = "Encrypt"
        Me.encbot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.encbot.UseVisualStyleBackColor = False
        '
        'patxt
        '
        Me.patxt.Location = New System.Drawing.Point(826, 298)
        Me.patxt.MaxLength = 2147483647
        Me.patxt.Multiline = True
        Me.patxt.Name = "patxt"
        Me.patxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.patxt.Size = New System.Drawing.Size(37, 27)
        Me.patxt.TabIndex = 26
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(781, 499)
        Me.ContextMenuStrip = Me.ContextMenuStrip2
        Me.ControlBox = False
        Me.Controls.Add(Me.patxt)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.debot)
        Me.Controls.Add(Me.encbot)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Brinono - algorithm to encrypt messages-Free version 0.1"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents xx0 As System.Windows.Forms.TextBox
    Friend WithEvents xx1 As System.Windows.Forms.TextBox
    Friend WithEvents xx2 As System.Windows.Forms.TextBox
    Friend WithEvents xx3 As System.Windows.Forms.TextBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents openFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents saveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
