<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_main_config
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f_main_config))
        Me.URI_CALLER = New System.Windows.Forms.WebBrowser()
        Me.Description1 = New System.Windows.Forms.TextBox()
        Me.Key1 = New System.Windows.Forms.TextBox()
        Me.test4 = New System.Windows.Forms.Button()
        Me.test2 = New System.Windows.Forms.Button()
        Me.test1 = New System.Windows.Forms.Button()
        Me.URI1 = New System.Windows.Forms.TextBox()
        Me.URI2 = New System.Windows.Forms.TextBox()
        Me.Description2 = New System.Windows.Forms.TextBox()
        Me.Key2 = New System.Windows.Forms.TextBox()
        Me.URI3 = New System.Windows.Forms.TextBox()
        Me.Description3 = New System.Windows.Forms.TextBox()
        Me.Key3 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.URILabel = New System.Windows.Forms.Label()
        Me.URI6 = New System.Windows.Forms.TextBox()
        Me.Description6 = New System.Windows.Forms.TextBox()
        Me.key6 = New System.Windows.Forms.TextBox()
        Me.URI5 = New System.Windows.Forms.TextBox()
        Me.Description5 = New System.Windows.Forms.TextBox()
        Me.key5 = New System.Windows.Forms.TextBox()
        Me.URI4 = New System.Windows.Forms.TextBox()
        Me.Description4 = New System.Windows.Forms.TextBox()
        Me.key4 = New System.Windows.Forms.TextBox()
        Me.test7 = New System.Windows.Forms.Button()
        Me.test6 = New System.Windows.Forms.Button()
        Me.test5 = New System.Windows.Forms.Button()
        Me.URI9 = New System.Windows.Forms.TextBox()
        Me.Description9 = New System.Windows.Forms.TextBox()
        Me.key9 = New System.Windows.Forms.TextBox()
        Me.URI8 = New System.Windows.Forms.TextBox()
        Me.Description8 = New System.Windows.Forms.TextBox()
        Me.key8 = New System.Windows.Forms.TextBox()
        Me.URI7 = New System.Windows.Forms.TextBox()
        Me.Description7 = New System.Windows.Forms.TextBox()
        Me.key7 = New System.Windows.Forms.TextBox()
        Me.test10 = New System.Windows.Forms.Button()
        Me.test9 = New System.Windows.Forms.Button()
        Me.test8 = New System.Windows.Forms.Button()
        Me.URI11 = New System.Windows.Forms.TextBox()
        Me.Description11 = New System.Windows.Forms.TextBox()
        Me.key11 = New System.Windows.Forms.TextBox()
        Me.URI10 = New System.Windows.Forms.TextBox()
        Me.Description10 = New System.Windows.Forms.TextBox()
        Me.key10 = New System.Windows.Forms.TextBox()
        Me.test12 = New System.Windows.Forms.Button()
        Me.test11 = New System.Windows.Forms.Button()
        Me.test3 = New System.Windows.Forms.Button()
        Me.URI12 = New System.Windows.Forms.TextBox()
        Me.Description12 = New System.Windows.Forms.TextBox()
        Me.key12 = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.LiveLog = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.RestoreDefaultConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SmallWindowModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartInFullscreenModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartInHideableModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowToUseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.image12 = New System.Windows.Forms.TextBox()
        Me.image11 = New System.Windows.Forms.TextBox()
        Me.image10 = New System.Windows.Forms.TextBox()
        Me.image9 = New System.Windows.Forms.TextBox()
        Me.image8 = New System.Windows.Forms.TextBox()
        Me.image7 = New System.Windows.Forms.TextBox()
        Me.image6 = New System.Windows.Forms.TextBox()
        Me.image5 = New System.Windows.Forms.TextBox()
        Me.image4 = New System.Windows.Forms.TextBox()
        Me.image3 = New System.Windows.Forms.TextBox()
        Me.image2 = New System.Windows.Forms.TextBox()
        Me.Image1 = New System.Windows.Forms.TextBox()
        Me.ImageLabel = New System.Windows.Forms.Label()
        Me.Errors = New System.Windows.Forms.Label()
        Me.stretch = New System.Windows.Forms.RadioButton()
        Me.nostretch = New System.Windows.Forms.RadioButton()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'URI_CALLER
        '
        Me.URI_CALLER.Location = New System.Drawing.Point(1268, 47)
        Me.URI_CALLER.MinimumSize = New System.Drawing.Size(20, 20)
        Me.URI_CALLER.Name = "URI_CALLER"
        Me.URI_CALLER.Size = New System.Drawing.Size(40, 326)
        Me.URI_CALLER.TabIndex = 1
        '
        'Description1
        '
        Me.Description1.Location = New System.Drawing.Point(119, 46)
        Me.Description1.Name = "Description1"
        Me.Description1.Size = New System.Drawing.Size(178, 20)
        Me.Description1.TabIndex = 13
        '
        'Key1
        '
        Me.Key1.Location = New System.Drawing.Point(75, 47)
        Me.Key1.Name = "Key1"
        Me.Key1.Size = New System.Drawing.Size(38, 20)
        Me.Key1.TabIndex = 12
        '
        'test4
        '
        Me.test4.Location = New System.Drawing.Point(11, 125)
        Me.test4.Name = "test4"
        Me.test4.Size = New System.Drawing.Size(58, 21)
        Me.test4.TabIndex = 11
        Me.test4.Text = "Test"
        Me.test4.UseVisualStyleBackColor = True
        '
        'test2
        '
        Me.test2.Location = New System.Drawing.Point(11, 73)
        Me.test2.Name = "test2"
        Me.test2.Size = New System.Drawing.Size(58, 21)
        Me.test2.TabIndex = 10
        Me.test2.Text = "Test"
        Me.test2.UseVisualStyleBackColor = True
        '
        'test1
        '
        Me.test1.Location = New System.Drawing.Point(10, 47)
        Me.test1.Name = "test1"
        Me.test1.Size = New System.Drawing.Size(59, 20)
        Me.test1.TabIndex = 9
        Me.test1.Text = "Test"
        Me.test1.UseVisualStyleBackColor = True
        '
        'URI1
        '
        Me.URI1.Location = New System.Drawing.Point(303, 48)
        Me.URI1.Name = "URI1"
        Me.URI1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.URI1.Size = New System.Drawing.Size(510, 20)
        Me.URI1.TabIndex = 14
        '
        'URI2
        '
        Me.URI2.Location = New System.Drawing.Point(303, 73)
        Me.URI2.Name = "URI2"
        Me.URI2.Size = New System.Drawing.Size(510, 20)
        Me.URI2.TabIndex = 19
        '
        'Description2
        '
        Me.Description2.Location = New System.Drawing.Point(119, 73)
        Me.Description2.Name = "Description2"
        Me.Description2.Size = New System.Drawing.Size(178, 20)
        Me.Description2.TabIndex = 18
        '
        'Key2
        '
        Me.Key2.Location = New System.Drawing.Point(75, 74)
        Me.Key2.Name = "Key2"
        Me.Key2.Size = New System.Drawing.Size(38, 20)
        Me.Key2.TabIndex = 17
        '
        'URI3
        '
        Me.URI3.Location = New System.Drawing.Point(303, 100)
        Me.URI3.Name = "URI3"
        Me.URI3.Size = New System.Drawing.Size(510, 20)
        Me.URI3.TabIndex = 22
        '
        'Description3
        '
        Me.Description3.Location = New System.Drawing.Point(119, 100)
        Me.Description3.Name = "Description3"
        Me.Description3.Size = New System.Drawing.Size(178, 20)
        Me.Description3.TabIndex = 21
        '
        'Key3
        '
        Me.Key3.Location = New System.Drawing.Point(75, 101)
        Me.Key3.Name = "Key3"
        Me.Key3.Size = New System.Drawing.Size(38, 20)
        Me.Key3.TabIndex = 20
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(75, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 13)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Key"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(116, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Description"
        '
        'URILabel
        '
        Me.URILabel.AutoSize = True
        Me.URILabel.Location = New System.Drawing.Point(300, 30)
        Me.URILabel.Name = "URILabel"
        Me.URILabel.Size = New System.Drawing.Size(26, 13)
        Me.URILabel.TabIndex = 25
        Me.URILabel.Text = "URI"
        '
        'URI6
        '
        Me.URI6.Location = New System.Drawing.Point(304, 180)
        Me.URI6.Name = "URI6"
        Me.URI6.Size = New System.Drawing.Size(510, 20)
        Me.URI6.TabIndex = 37
        '
        'Description6
        '
        Me.Description6.Location = New System.Drawing.Point(120, 180)
        Me.Description6.Name = "Description6"
        Me.Description6.Size = New System.Drawing.Size(178, 20)
        Me.Description6.TabIndex = 36
        '
        'key6
        '
        Me.key6.Location = New System.Drawing.Point(76, 181)
        Me.key6.Name = "key6"
        Me.key6.Size = New System.Drawing.Size(38, 20)
        Me.key6.TabIndex = 35
        '
        'URI5
        '
        Me.URI5.Location = New System.Drawing.Point(304, 153)
        Me.URI5.Name = "URI5"
        Me.URI5.Size = New System.Drawing.Size(510, 20)
        Me.URI5.TabIndex = 34
        '
        'Description5
        '
        Me.Description5.Location = New System.Drawing.Point(120, 153)
        Me.Description5.Name = "Description5"
        Me.Description5.Size = New System.Drawing.Size(178, 20)
        Me.Description5.TabIndex = 33
        '
        'key5
        '
        Me.key5.Location = New System.Drawing.Point(76, 154)
        Me.key5.Name = "key5"
        Me.key5.Size = New System.Drawing.Size(38, 20)
        Me.key5.TabIndex = 32
        '
        'URI4
        '
        Me.URI4.Location = New System.Drawing.Point(304, 126)
        Me.URI4.Name = "URI4"
        Me.URI4.Size = New System.Drawing.Size(510, 20)
        Me.URI4.TabIndex = 31
        '
        'Description4
        '
        Me.Description4.Location = New System.Drawing.Point(120, 126)
        Me.Description4.Name = "Description4"
        Me.Description4.Size = New System.Drawing.Size(178, 20)
        Me.Description4.TabIndex = 30
        '
        'key4
        '
        Me.key4.Location = New System.Drawing.Point(76, 127)
        Me.key4.Name = "key4"
        Me.key4.Size = New System.Drawing.Size(38, 20)
        Me.key4.TabIndex = 29
        '
        'test7
        '
        Me.test7.Location = New System.Drawing.Point(12, 205)
        Me.test7.Name = "test7"
        Me.test7.Size = New System.Drawing.Size(58, 21)
        Me.test7.TabIndex = 28
        Me.test7.Text = "Test"
        Me.test7.UseVisualStyleBackColor = True
        '
        'test6
        '
        Me.test6.Location = New System.Drawing.Point(12, 178)
        Me.test6.Name = "test6"
        Me.test6.Size = New System.Drawing.Size(58, 21)
        Me.test6.TabIndex = 27
        Me.test6.Text = "Test"
        Me.test6.UseVisualStyleBackColor = True
        '
        'test5
        '
        Me.test5.Location = New System.Drawing.Point(11, 152)
        Me.test5.Name = "test5"
        Me.test5.Size = New System.Drawing.Size(59, 20)
        Me.test5.TabIndex = 26
        Me.test5.Text = "Test"
        Me.test5.UseVisualStyleBackColor = True
        '
        'URI9
        '
        Me.URI9.Location = New System.Drawing.Point(303, 260)
        Me.URI9.Name = "URI9"
        Me.URI9.Size = New System.Drawing.Size(510, 20)
        Me.URI9.TabIndex = 49
        '
        'Description9
        '
        Me.Description9.Location = New System.Drawing.Point(119, 260)
        Me.Description9.Name = "Description9"
        Me.Description9.Size = New System.Drawing.Size(178, 20)
        Me.Description9.TabIndex = 48
        '
        'key9
        '
        Me.key9.Location = New System.Drawing.Point(75, 261)
        Me.key9.Name = "key9"
        Me.key9.Size = New System.Drawing.Size(38, 20)
        Me.key9.TabIndex = 47
        '
        'URI8
        '
        Me.URI8.Location = New System.Drawing.Point(303, 233)
        Me.URI8.Name = "URI8"
        Me.URI8.Size = New System.Drawing.Size(510, 20)
        Me.URI8.TabIndex = 46
        '
        'Description8
        '
        Me.Description8.Location = New System.Drawing.Point(119, 233)
        Me.Description8.Name = "Description8"
        Me.Description8.Size = New System.Drawing.Size(178, 20)
        Me.Description8.TabIndex = 45
        '
        'key8
        '
        Me.key8.Location = New System.Drawing.Point(75, 234)
        Me.key8.Name = "key8"
        Me.key8.Size = New System.Drawing.Size(38, 20)
        Me.key8.TabIndex = 44
        '
        'URI7
        '
        Me.URI7.Location = New System.Drawing.Point(303, 206)
        Me.URI7.Name = "URI7"
        Me.URI7.Size = New System.Drawing.Size(510, 20)
        Me.URI7.TabIndex = 43
        '
        'Description7
        '
        Me.Description7.Location = New System.Drawing.Point(119, 206)
        Me.Description7.Name = "Description7"
        Me.Description7.Size = New System.Drawing.Size(178, 20)
        Me.Description7.TabIndex = 42
        '
        'key7
        '
        Me.key7.Location = New System.Drawing.Point(75, 207)
        Me.key7.Name = "key7"
        Me.key7.Size = New System.Drawing.Size(38, 20)
        Me.key7.TabIndex = 41
        '
        'test10
        '
        Me.test10.Location = New System.Drawing.Point(11, 285)
        Me.test10.Name = "test10"
        Me.test10.Size = New System.Drawing.Size(58, 21)
        Me.test10.TabIndex = 40
        Me.test10.Text = "Test"
        Me.test10.UseVisualStyleBackColor = True
        '
        'test9
        '
        Me.test9.Location = New System.Drawing.Point(11, 258)
        Me.test9.Name = "test9"
        Me.test9.Size = New System.Drawing.Size(58, 21)
        Me.test9.TabIndex = 39
        Me.test9.Text = "Test"
        Me.test9.UseVisualStyleBackColor = True
        '
        'test8
        '
        Me.test8.Location = New System.Drawing.Point(10, 232)
        Me.test8.Name = "test8"
        Me.test8.Size = New System.Drawing.Size(59, 20)
        Me.test8.TabIndex = 38
        Me.test8.Text = "Test"
        Me.test8.UseVisualStyleBackColor = True
        '
        'URI11
        '
        Me.URI11.Location = New System.Drawing.Point(303, 313)
        Me.URI11.Name = "URI11"
        Me.URI11.Size = New System.Drawing.Size(510, 20)
        Me.URI11.TabIndex = 58
        '
        'Description11
        '
        Me.Description11.Location = New System.Drawing.Point(119, 313)
        Me.Description11.Name = "Description11"
        Me.Description11.Size = New System.Drawing.Size(178, 20)
        Me.Description11.TabIndex = 57
        '
        'key11
        '
        Me.key11.Location = New System.Drawing.Point(75, 314)
        Me.key11.Name = "key11"
        Me.key11.Size = New System.Drawing.Size(38, 20)
        Me.key11.TabIndex = 56
        '
        'URI10
        '
        Me.URI10.Location = New System.Drawing.Point(303, 286)
        Me.URI10.Name = "URI10"
        Me.URI10.Size = New System.Drawing.Size(510, 20)
        Me.URI10.TabIndex = 55
        '
        'Description10
        '
        Me.Description10.Location = New System.Drawing.Point(119, 286)
        Me.Description10.Name = "Description10"
        Me.Description10.Size = New System.Drawing.Size(178, 20)
        Me.Description10.TabIndex = 54
        '
        'key10
        '
        Me.key10.Location = New System.Drawing.Point(75, 287)
        Me.key10.Name = "key10"
        Me.key10.Size = New System.Drawing.Size(38, 20)
        Me.key10.TabIndex = 53
        '
        'test12
        '
        Me.test12.Location = New System.Drawing.Point(11, 338)
        Me.test12.Name = "test12"
        Me.test12.Size = New System.Drawing.Size(58, 21)
        Me.test12.TabIndex = 51
        Me.test12.Text = "Test"
        Me.test12.UseVisualStyleBackColor = True
        '
        'test11
        '
        Me.test11.Location = New System.Drawing.Point(10, 312)
        Me.test11.Name = "test11"
        Me.test11.Size = New System.Drawing.Size(59, 20)
        Me.test11.TabIndex = 50
        Me.test11.Text = "Test"
        Me.test11.UseVisualStyleBackColor = True
        '
        'test3
        '
        Me.test3.Location = New System.Drawing.Point(11, 100)
        Me.test3.Name = "test3"
        Me.test3.Size = New System.Drawing.Size(58, 21)
        Me.test3.TabIndex = 59
        Me.test3.Text = "Test"
        Me.test3.UseVisualStyleBackColor = True
        '
        'URI12
        '
        Me.URI12.Location = New System.Drawing.Point(303, 338)
        Me.URI12.Name = "URI12"
        Me.URI12.Size = New System.Drawing.Size(510, 20)
        Me.URI12.TabIndex = 62
        '
        'Description12
        '
        Me.Description12.Location = New System.Drawing.Point(119, 338)
        Me.Description12.Name = "Description12"
        Me.Description12.Size = New System.Drawing.Size(178, 20)
        Me.Description12.TabIndex = 61
        '
        'key12
        '
        Me.key12.Location = New System.Drawing.Point(75, 339)
        Me.key12.Name = "key12"
        Me.key12.Size = New System.Drawing.Size(38, 20)
        Me.key12.TabIndex = 60
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "csv"
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "CSV Files|"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.CreatePrompt = True
        Me.SaveFileDialog1.DefaultExt = "csv"
        Me.SaveFileDialog1.FileName = "config_2.csv"
        Me.SaveFileDialog1.Filter = "CSV Files|"
        '
        'LiveLog
        '
        Me.LiveLog.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LiveLog.ForeColor = System.Drawing.Color.Red
        Me.LiveLog.Location = New System.Drawing.Point(12, 384)
        Me.LiveLog.Multiline = True
        Me.LiveLog.Name = "LiveLog"
        Me.LiveLog.ReadOnly = True
        Me.LiveLog.Size = New System.Drawing.Size(1228, 84)
        Me.LiveLog.TabIndex = 69
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.StartToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1259, 24)
        Me.MenuStrip1.TabIndex = 70
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.ToolStripSeparator1, Me.RestoreDefaultConfigToolStripMenuItem, Me.ToolStripSeparator3, Me.SmallWindowModeToolStripMenuItem, Me.ToolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.ToolStripMenuItem1.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.OpenToolStripMenuItem.Text = "Open..."
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.SaveToolStripMenuItem.Text = "Save As..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(190, 6)
        '
        'RestoreDefaultConfigToolStripMenuItem
        '
        Me.RestoreDefaultConfigToolStripMenuItem.Name = "RestoreDefaultConfigToolStripMenuItem"
        Me.RestoreDefaultConfigToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.RestoreDefaultConfigToolStripMenuItem.Text = "Restore Default Config"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(190, 6)
        '
        'SmallWindowModeToolStripMenuItem
        '
        Me.SmallWindowModeToolStripMenuItem.Name = "SmallWindowModeToolStripMenuItem"
        Me.SmallWindowModeToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.SmallWindowModeToolStripMenuItem.Text = "Small Window Mode"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(190, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'StartToolStripMenuItem
        '
        Me.StartToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartInFullscreenModeToolStripMenuItem, Me.StartInHideableModeToolStripMenuItem})
        Me.StartToolStripMenuItem.Name = "StartToolStripMenuItem"
        Me.StartToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.StartToolStripMenuItem.Text = "Start"
        '
        'StartInFullscreenModeToolStripMenuItem
        '
        Me.StartInFullscreenModeToolStripMenuItem.Name = "StartInFullscreenModeToolStripMenuItem"
        Me.StartInFullscreenModeToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.StartInFullscreenModeToolStripMenuItem.Text = "Start in Fullscreen mode"
        '
        'StartInHideableModeToolStripMenuItem
        '
        Me.StartInHideableModeToolStripMenuItem.Name = "StartInHideableModeToolStripMenuItem"
        Me.StartInHideableModeToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.StartInHideableModeToolStripMenuItem.Text = "Start in Resizable mode"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.HowToUseToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'HowToUseToolStripMenuItem
        '
        Me.HowToUseToolStripMenuItem.Name = "HowToUseToolStripMenuItem"
        Me.HowToUseToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.HowToUseToolStripMenuItem.Text = "How to use"
        '
        'image12
        '
        Me.image12.Location = New System.Drawing.Point(819, 339)
        Me.image12.Name = "image12"
        Me.image12.Size = New System.Drawing.Size(421, 20)
        Me.image12.TabIndex = 82
        '
        'image11
        '
        Me.image11.Location = New System.Drawing.Point(819, 314)
        Me.image11.Name = "image11"
        Me.image11.Size = New System.Drawing.Size(421, 20)
        Me.image11.TabIndex = 81
        '
        'image10
        '
        Me.image10.Location = New System.Drawing.Point(819, 287)
        Me.image10.Name = "image10"
        Me.image10.Size = New System.Drawing.Size(421, 20)
        Me.image10.TabIndex = 80
        '
        'image9
        '
        Me.image9.Location = New System.Drawing.Point(819, 261)
        Me.image9.Name = "image9"
        Me.image9.Size = New System.Drawing.Size(421, 20)
        Me.image9.TabIndex = 79
        '
        'image8
        '
        Me.image8.Location = New System.Drawing.Point(819, 234)
        Me.image8.Name = "image8"
        Me.image8.Size = New System.Drawing.Size(421, 20)
        Me.image8.TabIndex = 78
        '
        'image7
        '
        Me.image7.Location = New System.Drawing.Point(819, 207)
        Me.image7.Name = "image7"
        Me.image7.Size = New System.Drawing.Size(421, 20)
        Me.image7.TabIndex = 77
        '
        'image6
        '
        Me.image6.Location = New System.Drawing.Point(820, 181)
        Me.image6.Name = "image6"
        Me.image6.Size = New System.Drawing.Size(421, 20)
        Me.image6.TabIndex = 76
        '
        'image5
        '
        Me.image5.Location = New System.Drawing.Point(820, 154)
        Me.image5.Name = "image5"
        Me.image5.Size = New System.Drawing.Size(421, 20)
        Me.image5.TabIndex = 75
        '
        'image4
        '
        Me.image4.Location = New System.Drawing.Point(820, 127)
        Me.image4.Name = "image4"
        Me.image4.Size = New System.Drawing.Size(421, 20)
        Me.image4.TabIndex = 74
        '
        'image3
        '
        Me.image3.Location = New System.Drawing.Point(819, 101)
        Me.image3.Name = "image3"
        Me.image3.Size = New System.Drawing.Size(421, 20)
        Me.image3.TabIndex = 73
        '
        'image2
        '
        Me.image2.Location = New System.Drawing.Point(819, 74)
        Me.image2.Name = "image2"
        Me.image2.Size = New System.Drawing.Size(421, 20)
        Me.image2.TabIndex = 72
        '
        'Image1
        '
        Me.Image1.Location = New System.Drawing.Point(819, 46)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(421, 20)
        Me.Image1.TabIndex = 71
        '
        'ImageLabel
        '
        Me.ImageLabel.AutoSize = True
        Me.ImageLabel.Location = New System.Drawing.Point(820, 30)
        Me.ImageLabel.Name = "ImageLabel"
        Me.ImageLabel.Size = New System.Drawing.Size(36, 13)
        Me.ImageLabel.TabIndex = 83
        Me.ImageLabel.Text = "Image"
        '
        'Errors
        '
        Me.Errors.Location = New System.Drawing.Point(11, 366)
        Me.Errors.Name = "Errors"
        Me.Errors.Size = New System.Drawing.Size(100, 15)
        Me.Errors.TabIndex = 84
        Me.Errors.Text = "Errors"
        '
        'stretch
        '
        Me.stretch.AutoSize = True
        Me.stretch.Location = New System.Drawing.Point(971, 28)
        Me.stretch.Name = "stretch"
        Me.stretch.Size = New System.Drawing.Size(59, 17)
        Me.stretch.TabIndex = 85
        Me.stretch.TabStop = True
        Me.stretch.Text = "Stretch"
        Me.stretch.UseVisualStyleBackColor = True
        '
        'nostretch
        '
        Me.nostretch.AutoSize = True
        Me.nostretch.Location = New System.Drawing.Point(1068, 28)
        Me.nostretch.Name = "nostretch"
        Me.nostretch.Size = New System.Drawing.Size(76, 17)
        Me.nostretch.TabIndex = 86
        Me.nostretch.TabStop = True
        Me.nostretch.Text = "No Stretch"
        Me.nostretch.UseVisualStyleBackColor = True
        '
        'f_main_config
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1259, 476)
        Me.Controls.Add(Me.nostretch)
        Me.Controls.Add(Me.stretch)
        Me.Controls.Add(Me.Errors)
        Me.Controls.Add(Me.ImageLabel)
        Me.Controls.Add(Me.image12)
        Me.Controls.Add(Me.image11)
        Me.Controls.Add(Me.image10)
        Me.Controls.Add(Me.image9)
        Me.Controls.Add(Me.image8)
        Me.Controls.Add(Me.image7)
        Me.Controls.Add(Me.image6)
        Me.Controls.Add(Me.image5)
        Me.Controls.Add(Me.image4)
        Me.Controls.Add(Me.image3)
        Me.Controls.Add(Me.image2)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me.LiveLog)
        Me.Controls.Add(Me.URI12)
        Me.Controls.Add(Me.Description12)
        Me.Controls.Add(Me.key12)
        Me.Controls.Add(Me.test3)
        Me.Controls.Add(Me.URI11)
        Me.Controls.Add(Me.Description11)
        Me.Controls.Add(Me.key11)
        Me.Controls.Add(Me.URI10)
        Me.Controls.Add(Me.Description10)
        Me.Controls.Add(Me.key10)
        Me.Controls.Add(Me.test12)
        Me.Controls.Add(Me.test11)
        Me.Controls.Add(Me.URI9)
        Me.Controls.Add(Me.Description9)
        Me.Controls.Add(Me.key9)
        Me.Controls.Add(Me.URI8)
        Me.Controls.Add(Me.Description8)
        Me.Controls.Add(Me.key8)
        Me.Controls.Add(Me.URI7)
        Me.Controls.Add(Me.Description7)
        Me.Controls.Add(Me.key7)
        Me.Controls.Add(Me.test10)
        Me.Controls.Add(Me.test9)
        Me.Controls.Add(Me.test8)
        Me.Controls.Add(Me.URI6)
        Me.Controls.Add(Me.Description6)
        Me.Controls.Add(Me.key6)
        Me.Controls.Add(Me.URI5)
        Me.Controls.Add(Me.Description5)
        Me.Controls.Add(Me.key5)
        Me.Controls.Add(Me.URI4)
        Me.Controls.Add(Me.Description4)
        Me.Controls.Add(Me.key4)
        Me.Controls.Add(Me.test7)
        Me.Controls.Add(Me.test6)
        Me.Controls.Add(Me.test5)
        Me.Controls.Add(Me.URILabel)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.URI3)
        Me.Controls.Add(Me.Description3)
        Me.Controls.Add(Me.Key3)
        Me.Controls.Add(Me.URI2)
        Me.Controls.Add(Me.Description2)
        Me.Controls.Add(Me.Key2)
        Me.Controls.Add(Me.URI1)
        Me.Controls.Add(Me.Description1)
        Me.Controls.Add(Me.Key1)
        Me.Controls.Add(Me.test4)
        Me.Controls.Add(Me.test2)
        Me.Controls.Add(Me.test1)
        Me.Controls.Add(Me.URI_CALLER)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "f_main_config"
        Me.Text = "Config"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents URI_CALLER As WebBrowser
    Friend WithEvents Description1 As TextBox
    Friend WithEvents Key1 As TextBox
    Friend WithEvents test4 As Button
    Friend WithEvents test2 As Button
    Friend WithEvents test1 As Button
    Friend WithEvents URI1 As TextBox
    Friend WithEvents URI2 As TextBox
    Friend WithEvents Description2 As TextBox
    Friend WithEvents Key2 As TextBox
    Friend WithEvents URI3 As TextBox
    Friend WithEvents Description3 As TextBox
    Friend WithEvents Key3 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents URILabel As Label
    Friend WithEvents URI6 As TextBox
    Friend WithEvents Description6 As TextBox
    Friend WithEvents key6 As TextBox
    Friend WithEvents URI5 As TextBox
    Friend WithEvents Description5 As TextBox
    Friend WithEvents key5 As TextBox
    Friend WithEvents URI4 As TextBox
    Friend WithEvents Description4 As TextBox
    Friend WithEvents key4 As TextBox
    Friend WithEvents test7 As Button
    Friend WithEvents test6 As Button
    Friend WithEvents test5 As Button
    Friend WithEvents URI9 As TextBox
    Friend WithEvents Description9 As TextBox
    Friend WithEvents key9 As TextBox
    Friend WithEvents URI8 As TextBox
    Friend WithEvents Description8 As TextBox
    Friend WithEvents key8 As TextBox
    Friend WithEvents URI7 As TextBox
    Friend WithEvents Description7 As TextBox
    Friend WithEvents key7 As TextBox
    Friend WithEvents test10 As Button
    Friend WithEvents test9 As Button
    Friend WithEvents test8 As Button
    Friend WithEvents URI11 As TextBox
    Friend WithEvents Description11 As TextBox
    Friend WithEvents key11 As TextBox
    Friend WithEvents URI10 As TextBox
    Friend WithEvents Description10 As TextBox
    Friend WithEvents key10 As TextBox
    Friend WithEvents test12 As Button
    Friend WithEvents test11 As Button
    Friend WithEvents test3 As Button
    Friend WithEvents URI12 As TextBox
    Friend WithEvents Description12 As TextBox
    Friend WithEvents key12 As TextBox
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents LiveLog As TextBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents RestoreDefaultConfigToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HowToUseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StartToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StartInFullscreenModeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StartInHideableModeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents image12 As TextBox
    Friend WithEvents image11 As TextBox
    Friend WithEvents image10 As TextBox
    Friend WithEvents image9 As TextBox
    Friend WithEvents image8 As TextBox
    Friend WithEvents image7 As TextBox
    Friend WithEvents image6 As TextBox
    Friend WithEvents image5 As TextBox
    Friend WithEvents image4 As TextBox
    Friend WithEvents image3 As TextBox
    Friend WithEvents image2 As TextBox
    Friend WithEvents Image1 As TextBox
    Friend WithEvents ImageLabel As Label
    Friend WithEvents Errors As Label
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents SmallWindowModeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents stretch As RadioButton
    Friend WithEvents nostretch As RadioButton
End Class
