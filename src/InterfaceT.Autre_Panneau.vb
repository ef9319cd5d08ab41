' Lays out a borderless panel of 234 by 525 pixels with four parts: a frame of small tinted tiles
' along the top, separated by short red lines; a bold heading between two horizontal rules; a
' column of label and drop-down pairs; and a lower block of check boxes and labels that all start
' disabled. Construire_Autre_Panneau first creates every control. It then suspends layout, sets
' each control's position and look, adds them all to the form's Controls and resumes layout, so
' the partial class's Friend fields end up pointing at the new instances. The captions in the
' lower block largely repeat the tile captions, one column for each row or side of the tile frame.
' Z-order follows the order of Controls.Add, and the shape container that draws the lines is added
' last, so it lies behind everything else.
Partial Public Class InterfaceT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds and places the controls of another panel that shares this class's name. Nothing calls
    ''' it, so this panel keeps the controls of its own InitializeComponent. The debugger steps over this
    ''' method rather than into it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub Construire_Autre_Panneau()
        ' A new container holds the non-visual components created below. ContextMenuStrip1 and
        ' SettleTimer are the only objects that receive it in their constructors, which adds them
        ' to it, so disposing this container disposes both of them. The visible controls are owned
        ' through Me.Controls instead.
        Me.components = New System.ComponentModel.Container()
        ' Every object is created before any property is set, because later steps refer to objects
        ' that are configured further down. ShapeContainer1.Shapes.AddRange takes LineShape8
        ' before LineShape8's own coordinates are set, and the menu strip's item list takes the
        ' menu items before their captions are set. Moving a New below its first use would pass
        ' Nothing into those ranges.
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        ' LineShape1 is created here, ahead of the container and the other lines, but AddRange
        ' lists it last among the ten shapes.
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        ' The menu strip gets the components container so that it is disposed together with the
        ' timer and not through the Controls collection.
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.RevealFileInExplorerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me._ChannelBaud = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        ' SettleTimer gets no properties in this method, so it keeps the Windows Forms defaults:
        ' an Interval of 100 ms and Enabled set to False. It raises no Tick until code sets
        ' Enabled or calls Start.
        Me.SettleTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me._controlPort = New System.Windows.Forms.ComboBox()
        ' label21 is created as a ComboBox, and it is configured below as the second drop-down
        ' list, directly under _controlPort.
        Me.label21 = New System.Windows.Forms.ComboBox()
        Me._P = New System.Windows.Forms.CheckBox()
        Me.label59 = New System.Windows.Forms.Label()
        Me.label60 = New System.Windows.Forms.Label()
        Me.shape1 = New System.Windows.Forms.CheckBox()
        Me.label20 = New System.Windows.Forms.CheckBox()
        Me.CustomDataLabel = New System.Windows.Forms.Label()
        Me.ddA1 = New System.Windows.Forms.Label()
        Me.ddA2 = New System.Windows.Forms.Label()
        Me.ddAll = New System.Windows.Forms.Label()
        Me.PMTlabel = New System.Windows.Forms.Label()
        Me.PMT2label = New System.Windows.Forms.Label()
        Me.DAP1CB = New System.Windows.Forms.Label()
        Me.DAP2CB = New System.Windows.Forms.Label()
        Me.mzd = New System.Windows.Forms.Label()
        Me.DBS = New System.Windows.Forms.Label()
        Me.LLB1AP = New System.Windows.Forms.Label()
        Me.LLB1BP = New System.Windows.Forms.Label()
        Me.DAP3Label = New System.Windows.Forms.Label()
        Me.APT2Label = New System.Windows.Forms.Label()
        Me.APTLabel = New System.Windows.Forms.Label()
        Me.comboGalvoYAttach = New System.Windows.Forms.ComboBox()
        Me.DBScomboatt2 = New System.Windows.Forms.ComboBox()
        Me.LLB1AcomboApdG = New System.Windows.Forms.ComboBox()
        Me.LLB1AcomboApdS = New System.Windows.Forms.ComboBox()
        Me.comboLLB1Ato = New System.Windows.Forms.ComboBox()
        Me.LLB1BcomboApdS = New System.Windows.Forms.ComboBox()
        Me.EditableLiteraDAP2 = New System.Windows.Forms.CheckBox()
        Me.LiteralDAP1 = New System.Windows.Forms.CheckBox()
        Me.LiteralDAI5 = New System.Windows.Forms.CheckBox()
        Me.LiteralDAI4 = New System.Windows.Forms.CheckBox()
        Me.LiteralDAI3 = New System.Windows.Forms.CheckBox()
        Me.ComboboxDAO5 = New System.Windows.Forms.CheckBox()
        Me.labelunit7 = New System.Windows.Forms.Label()
        Me.labelunit6 = New System.Windows.Forms.Label()
        Me.labelunit5 = New System.Windows.Forms.Label()
        Me.labelunit4 = New System.Windows.Forms.Label()
        Me.labelunit3 = New System.Windows.Forms.Label()
        Me.labelunit2 = New System.Windows.Forms.Label()
        Me.labelunit1 = New System.Windows.Forms.Label()
        Me.labelunit0 = New System.Windows.Forms.Label()
        Me.D7LPcheck = New System.Windows.Forms.CheckBox()
        Me.D6LPCheck = New System.Windows.Forms.CheckBox()
        Me.D5LPCheck = New System.Windows.Forms.CheckBox()
        Me.D4LPCheck = New System.Windows.Forms.CheckBox()
        Me.ComboboxDO4 = New System.Windows.Forms.CheckBox()
        Me.D3LPCheck = New System.Windows.Forms.CheckBox()
        Me.D2LPCheck = New System.Windows.Forms.CheckBox()
        Me.D1LPCheck = New System.Windows.Forms.CheckBox()
        Me.labelunit15 = New System.Windows.Forms.Label()
        Me.labelunit14 = New System.Windows.Forms.Label()
        Me.labelunit13 = New System.Windows.Forms.Label()
        Me.labelunit12 = New System.Windows.Forms.Label()
        Me.labelunit11 = New System.Windows.Forms.Label()
        Me.labelunit10 = New System.Windows.Forms.Label()
        Me.labelunit9 = New System.Windows.Forms.Label()
        Me.labelunit8 = New System.Windows.Forms.Label()
        Me.DAI8CB = New System.Windows.Forms.Label()
        Me.DAI9CB = New System.Windows.Forms.Label()
        Me.DAO10CB = New System.Windows.Forms.Label()
        Me.DAO11CB = New System.Windows.Forms.Label()
        Me.DAO8LPCheck = New System.Windows.Forms.CheckBox()
        Me.DAO7LPCheck = New System.Windows.Forms.CheckBox()
        Me.DAO6LPCheck = New System.Windows.Forms.CheckBox()
        Me.DAI5LPCheck = New System.Windows.Forms.CheckBox()
        Me.DAI3LPCheck = New System.Windows.Forms.CheckBox()
        Me.DAI4LPCheck = New System.Windows.Forms.CheckBox()
        Me.DAO4LPCheck = New System.Windows.Forms.CheckBox()
        Me.DAO3LPCheck = New System.Windows.Forms.CheckBox()
        Me.dds0 = New System.Windows.Forms.Label()
        Me.odd7 = New System.Windows.Forms.Label()
        Me._odd10 = New System.Windows.Forms.Label()
        Me.odd6 = New System.Windows.Forms.Label()
        Me.odd5 = New System.Windows.Forms.Label()
        Me.odd4 = New System.Windows.Forms.Label()
        Me.odd3 = New System.Windows.Forms.Label()
        Me.odd2 = New System.Windows.Forms.Label()
        Me.labelunit17 = New System.Windows.Forms.Label()
        Me.labelunit16 = New System.Windows.Forms.Label()
        Me.labelunit18 = New System.Windows.Forms.Label()
        Me.labelunit19 = New System.Windows.Forms.Label()
        Me.Heading = New System.Windows.Forms.Label()
        ' Layout is suspended on the menu strip and then on the form, so the many Location, Size
        ' and Controls.Add calls that follow don't each trigger a layout pass. Each SuspendLayout
        ' here is matched by a ResumeLayout at the end of the method. Removing one of the Resume
        ' calls would leave that control's layout frozen.
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        ' Label2 spans X 35 to 117 and aligns its text to the right, while Label26 starts at 124
        ' and aligns to the left. The two captions therefore face each other across a 7-pixel gap
        ' on the same 13-pixel row at Y=42. Both sit inside the tile frame, between the left tile
        ' column (X 1 to 27) and the right one (from X 207).
        Me.Label2.Location = New System.Drawing.Point(35, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 13)
        Me.Label2.TabIndex = 267
        Me.Label2.Text = "AO Update (ms)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        ' Label26 has no AutoSize, so it keeps its 62 by 13 box. A longer caption is cut off
        ' rather than widening the label.
        Me.Label26.Location = New System.Drawing.Point(124, 42)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(62, 13)
        Me.Label26.TabIndex = 269
        Me.Label26.Text = "Values"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        ' White text is set explicitly for this label only. Every other label keeps the default
        ' foreground colour.
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(60, 57)
        Me.Label28.MaximumSize = New System.Drawing.Size(83, 13)
        Me.Label28.MinimumSize = New System.Drawing.Size(33, 13)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(57, 13)
        Me.Label28.TabIndex = 271
        Me.Label28.Text = "Com Port:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LineShape1
        '
        Me.LineShape1.BorderWidth = 2
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = -1
        Me.LineShape1.X2 = 233
        Me.LineShape1.Y1 = 102
        Me.LineShape1.Y2 = 102
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        ' The ten shapes become children of this container, which draws them. None of them cross:
        ' the red lines stop at Y=18, and the two horizontal rules lie at Y=102 and Y=128. The
        ' order inside this array therefore has no visible effect.
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape8, Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape19, Me.LineShape11, Me.LineShape17, Me.LineShape18, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(234, 525)
        ' TabStop False keeps keyboard focus from landing on the shape container, even though it
        ' carries a TabIndex like the other controls.
        Me.ShapeContainer1.TabIndex = 272
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape8
        '
        Me.LineShape8.BorderColor = System.Drawing.Color.Red
        Me.LineShape8.BorderWidth = 2
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 231
        Me.LineShape8.X2 = 231
        Me.LineShape8.Y1 = 0
        Me.LineShape8.Y2 = 18
        '
        'LineShape7
        '
        Me.LineShape7.BorderColor = System.Drawing.Color.Red
        Me.LineShape7.BorderWidth = 2
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 28
        Me.LineShape7.X2 = 28
        Me.LineShape7.Y1 = 0
        Me.LineShape7.Y2 = 18
        '
        'LineShape6
        '
        Me.LineShape6.BorderColor = System.Drawing.Color.Red
        Me.LineShape6.BorderWidth = 2
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 57
        Me.LineShape6.X2 = 57
        Me.LineShape6.Y1 = 0
        Me.LineShape6.Y2 = 18
        '
        'LineShape5
        '
        Me.LineShape5.BorderColor = System.Drawing.Color.Red
        Me.LineShape5.BorderWidth = 2
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 115
        Me.LineShape5.X2 = 115
        Me.LineShape5.Y1 = 0
        Me.LineShape5.Y2 = 18
        '
        'LineShape4
        '
        Me.LineShape4.BorderColor = System.Drawing.Color.Red
        Me.LineShape4.BorderWidth = 2
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 144
        Me.LineShape4.X2 = 144
        Me.LineShape4.Y1 = 0
        Me.LineShape4.Y2 = 18
        '
        'LineShape19
        '
        Me.LineShape19.BorderColor = System.Drawing.Color.Red
        Me.LineShape19.BorderWidth = 2
        Me.LineShape19.Name = "LineShape19"
        Me.LineShape19.X1 = 86
        Me.LineShape19.X2 = 86
        Me.LineShape19.Y1 = 0
        Me.LineShape19.Y2 = 18
        '
        'LineShape11
        '
        Me.LineShape11.BorderColor = System.Drawing.Color.Red
        Me.LineShape11.BorderWidth = 2
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 173
        Me.LineShape11.X2 = 173
        Me.LineShape11.Y1 = 0
        Me.LineShape11.Y2 = 18
        '
        'LineShape17
        '
        Me.LineShape17.BorderWidth = 2
        Me.LineShape17.Name = "LineShape17"
        Me.LineShape17.X1 = 0
        Me.LineShape17.X2 = 234
        Me.LineShape17.Y1 = 128
        Me.LineShape17.Y2 = 128
        '
        'LineShape18
        '
        Me.LineShape18.BorderColor = System.Drawing.Color.Red
        ' X=202 separates DAP2CB from DAP1CB.
        Me.LineShape18.BorderWidth = 2
        Me.LineShape18.Name = "LineShape18"
        Me.LineShape18.X1 = 202
        Me.LineShape18.X2 = 202
        Me.LineShape18.Y1 = 0
        Me.LineShape18.Y2 = 18
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ToolStripSeparator1, Me.RevealFileInExplorerToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        ' The strip's height covers three 22-pixel items and one 6-pixel separator: 3 × 22 + 6 =
        ' 72 of its 76 pixels. The remaining 4 pixels go to the strip's own top and bottom edges.
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(123, 76)
        Me.ContextMenuStrip1.TabStop = True
        Me.ContextMenuStrip1.Text = "ContextMenuStrip1"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        ' Only Text sets the caption the user sees. The field names and the Name strings are not
        ' shown in the menu.
        Me.SaveAsToolStripMenuItem.Text = "Save As"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(119, 6)
        '
        'RevealFileInExplorerToolStripMenuItem
        '
        Me.RevealFileInExplorerToolStripMenuItem.Name = "RevealFileInExplorerToolStripMenuItem"
        Me.RevealFileInExplorerToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        ' The visible caption is "Show File", which differs from this item's field name. A search
        ' for the menu entry by its screen text has to use that caption.
        Me.RevealFileInExplorerToolStripMenuItem.Text = "Show File"
        '
        '_ChannelBaud
        '
        Me._ChannelBaud.FormattingEnabled = True
        ' The box spans X 150 to 212, which is the same right edge as the combos below (49 + 163 =
        ' 212). Its Y of 133 puts it just under the rule at Y=128.
        Me._ChannelBaud.Location = New System.Drawing.Point(150, 133)
        Me._ChannelBaud.Name = "_ChannelBaud"
        Me._ChannelBaud.Size = New System.Drawing.Size(62, 21)
        Me._ChannelBaud.TabIndex = 274
        '
        'Label10
        '
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        ' Label10 runs from X 0 to 151 with its text aligned top-right, so the caption ends
        ' against the combo box starting at X=150. It sits at Y=136, three pixels below the
        ' combo's top of 133, which lines the text up with the text in the box.
        Me.Label10.Location = New System.Drawing.Point(0, 136)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(151, 13)
        Me.Label10.TabIndex = 273
        Me.Label10.Text = "Channel Baudrate:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        ' Each caption in the left column sits 3 pixels below the top of the combo box to its
        ' right. The pairs are: Label33 with _controlPort (163 and 160), Label34 with label21 (187
        ' and 184), DBS with comboGalvoYAttach (214 and 211), LLB1AP with DBScomboatt2, LLB1BP
        ' with LLB1AcomboApdG, DAP3Label with LLB1AcomboApdS, APT2Label with LLB1BcomboApdS, and
        ' APTLabel with comboLLB1Ato.
        Me.Label33.Location = New System.Drawing.Point(11, 163)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(32, 13)
        Me.Label33.TabIndex = 278
        Me.Label33.Text = "DAP1"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(11, 187)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(32, 13)
        Me.Label34.TabIndex = 279
        Me.Label34.Text = "DAP2"
        '
        '_controlPort
        '
        Me._controlPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ' FormattingEnabled makes the box apply its Format event and FormatString when it turns
        ' each item into display text.
        Me._controlPort.FormattingEnabled = True
        ' The combo column starts at X=49, just right of the caption column at X=11, and is 163
        ' wide, so every combo box ends at X=212.
        Me._controlPort.Location = New System.Drawing.Point(49, 160)
        Me._controlPort.Name = "_controlPort"
        Me._controlPort.Size = New System.Drawing.Size(163, 21)
        Me._controlPort.TabIndex = 280
        '
        'label21
        '
        Me.label21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.label21.FormattingEnabled = True
        Me.label21.Location = New System.Drawing.Point(49, 184)
        Me.label21.Name = "label21"
        Me.label21.Size = New System.Drawing.Size(163, 21)
        Me.label21.TabIndex = 281
        '
        '_P
        '
        Me._P.AutoSize = True
        ' Enabled False greys out this check box and blocks clicks and focus until code sets
        ' Enabled to True. Every control from the Inputs and Outputs captions at Y=377 downward
        ' starts out this way.
        Me._P.Enabled = False
        Me._P.Location = New System.Drawing.Point(6, 393)
        ' Name is set to the caption text rather than the field name. Lookups in Controls by key
        ' or through Controls.Find therefore have to use "Send Custom Data".
        Me._P.Name = "Send Custom Data"
        Me._P.Size = New System.Drawing.Size(125, 17)
        Me._P.TabIndex = 282
        Me._P.Text = "Send Custom Data"
        Me._P.UseVisualStyleBackColor = True
        '
        'label59
        '
        Me.label59.AutoSize = True
        Me.label59.Enabled = False
        Me.label59.Location = New System.Drawing.Point(50, 377)
        Me.label59.Name = "Outputs"
        Me.label59.Size = New System.Drawing.Size(38, 13)
        Me.label59.TabIndex = 325
        Me.label59.Text = "Outputs"
        '
        'label60
        '
        Me.label60.AutoSize = True
        Me.label60.Enabled = False
        Me.label60.Location = New System.Drawing.Point(6, 377)
        Me.label60.Name = "Inputs"
        Me.label60.Size = New System.Drawing.Size(38, 13)
        Me.label60.TabIndex = 324
        Me.label60.Text = "Inputs"
        '
        'shape1
        '
        Me.shape1.AutoSize = True
        Me.shape1.Enabled = False
        Me.shape1.Location = New System.Drawing.Point(7, 416)
        Me.shape1.Name = "DAP1"
        Me.shape1.Size = New System.Drawing.Size(45, 17)
        Me.shape1.TabIndex = 328
        Me.shape1.Text = "DAP1"
        Me.shape1.UseVisualStyleBackColor = True
        '
        'label20
        '
        Me.label20.AutoSize = True
        Me.label20.Enabled = False
        Me.label20.Location = New System.Drawing.Point(7, 429)
        Me.label20.Name = "DAP2"
        Me.label20.Size = New System.Drawing.Size(45, 17)
        Me.label20.TabIndex = 329
        Me.label20.Text = "DAP2"
        Me.label20.UseVisualStyleBackColor = True
        '
        'CustomDataLabel
        '
        Me.CustomDataLabel.AutoSize = True
        Me.CustomDataLabel.Enabled = False
        Me.CustomDataLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CustomDataLabel.Location = New System.Drawing.Point(137, 393)
        Me.CustomDataLabel.Name = "Send Custom Data"
        Me.CustomDataLabel.Size = New System.Drawing.Size(83, 13)
        Me.CustomDataLabel.TabIndex = 330
        Me.CustomDataLabel.Text = "Send Custom Data"
        '
        'ddA1
        '
        Me.ddA1.AllowDrop = True
        Me.ddA1.BackColor = System.Drawing.Color.LavenderBlush
        ' Each tile builds its own Font instance rather than sharing one, so changing one tile's
        ' font leaves the others unchanged.
        Me.ddA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddA1.Location = New System.Drawing.Point(30, 1)
        Me.ddA1.Name = "ddA1"
        Me.ddA1.Size = New System.Drawing.Size(26, 12)
        Me.ddA1.TabIndex = 343
        Me.ddA1.Text = "DAP2"
        Me.ddA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ddA2
        '
        Me.ddA2.AllowDrop = True
        Me.ddA2.BackColor = System.Drawing.Color.LavenderBlush
        Me.ddA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddA2.Location = New System.Drawing.Point(59, 1)
        Me.ddA2.Name = "ddA2"
        Me.ddA2.Size = New System.Drawing.Size(26, 12)
        Me.ddA2.TabIndex = 344
        Me.ddA2.Text = "LLB1A"
        Me.ddA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ddAll
        '
        Me.ddAll.AllowDrop = True
        Me.ddAll.BackColor = System.Drawing.Color.LavenderBlush
        Me.ddAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddAll.Location = New System.Drawing.Point(88, 1)
        Me.ddAll.Name = "ddAll"
        Me.ddAll.Size = New System.Drawing.Size(26, 12)
        Me.ddAll.TabIndex = 345
        Me.ddAll.Text = "Actv"
        Me.ddAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PMTlabel
        '
        Me.PMTlabel.AllowDrop = True
        Me.PMTlabel.BackColor = System.Drawing.Color.LavenderBlush
        Me.PMTlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PMTlabel.Location = New System.Drawing.Point(117, 1)
        Me.PMTlabel.Name = "PMTlabel"
        Me.PMTlabel.Size = New System.Drawing.Size(26, 12)
        Me.PMTlabel.TabIndex = 346
        Me.PMTlabel.Text = "LLB1B"
        Me.PMTlabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PMT2label
        '
        Me.PMT2label.AllowDrop = True
        Me.PMT2label.BackColor = System.Drawing.Color.LavenderBlush
        Me.PMT2label.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' PMT2label is the leftmost tile in the top row, at X=1. The fields in that row are
        ' declared and configured in a different order from the one on screen, so their Location.X
        ' values give the real left-to-right order: PMT2label, ddA1, ddA2, ddAll, PMTlabel, mzd,
        ' DAP2CB, DAP1CB.
        Me.PMT2label.Location = New System.Drawing.Point(1, 1)
        Me.PMT2label.Name = "PMT2label"
        Me.PMT2label.Size = New System.Drawing.Size(26, 12)
        Me.PMT2label.TabIndex = 347
        Me.PMT2label.Text = "DAP1"
        Me.PMT2label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DAP1CB
        '
        Me.DAP1CB.AllowDrop = True
        Me.DAP1CB.BackColor = System.Drawing.Color.LavenderBlush
        Me.DAP1CB.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAP1CB.Location = New System.Drawing.Point(204, 1)
        Me.DAP1CB.Name = "DAP1CB"
        Me.DAP1CB.Size = New System.Drawing.Size(26, 12)
        Me.DAP1CB.TabIndex = 348
        Me.DAP1CB.Text = "DAI5"
        Me.DAP1CB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DAP2CB
        '
        Me.DAP2CB.AllowDrop = True
        Me.DAP2CB.BackColor = System.Drawing.Color.LavenderBlush
        Me.DAP2CB.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAP2CB.Location = New System.Drawing.Point(175, 1)
        Me.DAP2CB.Name = "DAP2CB"
        Me.DAP2CB.Size = New System.Drawing.Size(26, 12)
        Me.DAP2CB.TabIndex = 349
        Me.DAP2CB.Text = "DAI3"
        Me.DAP2CB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mzd
        '
        Me.mzd.AllowDrop = True
        Me.mzd.BackColor = System.Drawing.Color.LavenderBlush
        Me.mzd.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mzd.Location = New System.Drawing.Point(146, 1)
        Me.mzd.Name = "mzd"
        Me.mzd.Size = New System.Drawing.Size(26, 12)
        Me.mzd.TabIndex = 350
        Me.mzd.Text = "DAI4"
        Me.mzd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DBS
        '
        Me.DBS.AutoSize = True
        ' The captions in this column are plain AutoSize labels at X=11 or 12. Their 32 by 13 Size
        ' is only a starting value, which AutoSize replaces with the measured text size.
        Me.DBS.Location = New System.Drawing.Point(11, 214)
        Me.DBS.Name = "DBS"
        Me.DBS.Size = New System.Drawing.Size(32, 13)
        Me.DBS.TabIndex = 351
        Me.DBS.Text = "DAP2"
        '
        'LLB1AP
        '
        Me.LLB1AP.AutoSize = True
        Me.LLB1AP.Location = New System.Drawing.Point(11, 241)
        Me.LLB1AP.Name = "LLB1AP"
        Me.LLB1AP.Size = New System.Drawing.Size(32, 13)
        Me.LLB1AP.TabIndex = 352
        Me.LLB1AP.Text = "DAP2"
        '
        'LLB1BP
        '
        Me.LLB1BP.AutoSize = True
        Me.LLB1BP.Location = New System.Drawing.Point(11, 268)
        Me.LLB1BP.Name = "LLB1BP"
        Me.LLB1BP.Size = New System.Drawing.Size(32, 13)
        Me.LLB1BP.TabIndex = 353
        Me.LLB1BP.Text = "DAP2"
        '
        'DAP3Label
        '
        Me.DAP3Label.AutoSize = True
        Me.DAP3Label.Location = New System.Drawing.Point(11, 295)
        Me.DAP3Label.Name = "DAP3Label"
        Me.DAP3Label.Size = New System.Drawing.Size(32, 13)
        Me.DAP3Label.TabIndex = 354
        Me.DAP3Label.Text = "DAP2"
        '
        'APT2Label
        '
        Me.APT2Label.AutoSize = True
        Me.APT2Label.Location = New System.Drawing.Point(12, 322)
        Me.APT2Label.Name = "APT2Label"
        Me.APT2Label.Size = New System.Drawing.Size(32, 13)
        Me.APT2Label.TabIndex = 355
        Me.APT2Label.Text = "DAP2"
        '
        'APTLabel
        '
        Me.APTLabel.AutoSize = True
        Me.APTLabel.Location = New System.Drawing.Point(12, 349)
        Me.APTLabel.Name = "APTLabel"
        Me.APTLabel.Size = New System.Drawing.Size(32, 13)
        Me.APTLabel.TabIndex = 356
        Me.APTLabel.Text = "DAP2"
        '
        'comboGalvoYAttach
        '
        Me.comboGalvoYAttach.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboGalvoYAttach.FormattingEnabled = True
        Me.comboGalvoYAttach.Location = New System.Drawing.Point(49, 211)
        Me.comboGalvoYAttach.Name = "comboGalvoYAttach"
        Me.comboGalvoYAttach.Size = New System.Drawing.Size(163, 21)
        Me.comboGalvoYAttach.TabIndex = 357
        '
        'DBScomboatt2
        '
        Me.DBScomboatt2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DBScomboatt2.FormattingEnabled = True
        Me.DBScomboatt2.Location = New System.Drawing.Point(49, 238)
        Me.DBScomboatt2.Name = "DBScomboatt2"
        Me.DBScomboatt2.Size = New System.Drawing.Size(163, 21)
        Me.DBScomboatt2.TabIndex = 358
        '
        'LLB1AcomboApdG
        '
        Me.LLB1AcomboApdG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LLB1AcomboApdG.FormattingEnabled = True
        Me.LLB1AcomboApdG.Location = New System.Drawing.Point(49, 265)
        Me.LLB1AcomboApdG.Name = "LLB1AcomboApdG"
        Me.LLB1AcomboApdG.Size = New System.Drawing.Size(163, 21)
        Me.LLB1AcomboApdG.TabIndex = 359
        '
        'LLB1AcomboApdS
        '
        Me.LLB1AcomboApdS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LLB1AcomboApdS.FormattingEnabled = True
        Me.LLB1AcomboApdS.Location = New System.Drawing.Point(49, 292)
        Me.LLB1AcomboApdS.Name = "LLB1AcomboApdS"
        Me.LLB1AcomboApdS.Size = New System.Drawing.Size(163, 21)
        Me.LLB1AcomboApdS.TabIndex = 360
        '
        'comboLLB1Ato
        '
        Me.comboLLB1Ato.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ' comboLLB1Ato is the lowest combo box, at Y=346. Its bottom edge at 346 + 21 = 367 clears
        ' the Inputs and Outputs captions at Y=377.
        Me.comboLLB1Ato.FormattingEnabled = True
        Me.comboLLB1Ato.Location = New System.Drawing.Point(49, 346)
        Me.comboLLB1Ato.Name = "comboLLB1Ato"
        Me.comboLLB1Ato.Size = New System.Drawing.Size(163, 21)
        Me.comboLLB1Ato.TabIndex = 362
        '
        'LLB1BcomboApdS
        '
        Me.LLB1BcomboApdS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LLB1BcomboApdS.FormattingEnabled = True
        Me.LLB1BcomboApdS.Location = New System.Drawing.Point(49, 319)
        Me.LLB1BcomboApdS.Name = "LLB1BcomboApdS"
        Me.LLB1BcomboApdS.Size = New System.Drawing.Size(163, 21)
        Me.LLB1BcomboApdS.TabIndex = 361
        '
        'EditableLiteraDAP2
        '
        Me.EditableLiteraDAP2.AutoSize = True
        Me.EditableLiteraDAP2.Enabled = False
        Me.EditableLiteraDAP2.Location = New System.Drawing.Point(7, 442)
        Me.EditableLiteraDAP2.Name = "LLB1A"
        Me.EditableLiteraDAP2.Size = New System.Drawing.Size(45, 17)
        Me.EditableLiteraDAP2.TabIndex = 363
        Me.EditableLiteraDAP2.Text = "LLB1A"
        Me.EditableLiteraDAP2.UseVisualStyleBackColor = True
        '
        'LiteralDAP1
        '
        Me.LiteralDAP1.AutoSize = True
        Me.LiteralDAP1.Enabled = False
        Me.LiteralDAP1.Location = New System.Drawing.Point(7, 455)
        Me.LiteralDAP1.Name = "Actv"
        Me.LiteralDAP1.Size = New System.Drawing.Size(45, 17)
        Me.LiteralDAP1.TabIndex = 364
        Me.LiteralDAP1.Text = "Actv"
        Me.LiteralDAP1.UseVisualStyleBackColor = True
        '
        'LiteralDAI5
        '
        Me.LiteralDAI5.AutoSize = True
        Me.LiteralDAI5.Enabled = False
        Me.LiteralDAI5.Location = New System.Drawing.Point(7, 468)
        Me.LiteralDAI5.Name = "LLB1B"
        Me.LiteralDAI5.Size = New System.Drawing.Size(45, 17)
        Me.LiteralDAI5.TabIndex = 365
        Me.LiteralDAI5.Text = "LLB1B"
        Me.LiteralDAI5.UseVisualStyleBackColor = True
        '
        'LiteralDAI4
        '
        Me.LiteralDAI4.AutoSize = True
        Me.LiteralDAI4.Enabled = False
        Me.LiteralDAI4.Location = New System.Drawing.Point(7, 481)
        Me.LiteralDAI4.Name = "DAI4"
        Me.LiteralDAI4.Size = New System.Drawing.Size(45, 17)
        Me.LiteralDAI4.TabIndex = 366
        Me.LiteralDAI4.Text = "DAI4"
        Me.LiteralDAI4.UseVisualStyleBackColor = True
        '
        'LiteralDAI3
        '
        Me.LiteralDAI3.AutoSize = True
        Me.LiteralDAI3.Enabled = False
        Me.LiteralDAI3.Location = New System.Drawing.Point(7, 494)
        Me.LiteralDAI3.Name = "DAI3"
        Me.LiteralDAI3.Size = New System.Drawing.Size(45, 17)
        Me.LiteralDAI3.TabIndex = 367
        Me.LiteralDAI3.Text = "DAI3"
        Me.LiteralDAI3.UseVisualStyleBackColor = True
        '
        'ComboboxDAO5
        '
        Me.ComboboxDAO5.AutoSize = True
        Me.ComboboxDAO5.Enabled = False
        ' ComboboxDAO5 is declared as a CheckBox and is the last box in the first column, at
        ' Y=507. Its 17-pixel height ends at 524, one pixel inside the 525-pixel client height.
        Me.ComboboxDAO5.Location = New System.Drawing.Point(7, 507)
        Me.ComboboxDAO5.Name = "DAI5"
        Me.ComboboxDAO5.Size = New System.Drawing.Size(45, 17)
        Me.ComboboxDAO5.TabIndex = 368
        Me.ComboboxDAO5.Text = "DAI5"
        Me.ComboboxDAO5.UseVisualStyleBackColor = True
        '
        'labelunit7
        '
        Me.labelunit7.AllowDrop = True
        Me.labelunit7.BackColor = System.Drawing.Color.LavenderBlush
        Me.labelunit7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelunit7.Location = New System.Drawing.Point(146, 85)
        Me.labelunit7.Name = "labelunit7"
        Me.labelunit7.Size = New System.Drawing.Size(26, 12)
        Me.labelunit7.TabIndex = 376
        Me.labelunit7.Text = "D7b"
        Me.labelunit7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labelunit6
        '
        Me.labelunit6.AllowDrop = True
        Me.labelunit6.BackColor = System.Drawing.Color.LavenderBlush
        Me.labelunit6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelunit6.Location = New System.Drawing.Point(175, 85)
        Me.labelunit6.Name = "labelunit6"
        Me.labelunit6.Size = New System.Drawing.Size(26, 12)
        Me.labelunit6.TabIndex = 375
        Me.labelunit6.Text = "D6b"
        Me.labelunit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labelunit5
        '
        Me.labelunit5.AllowDrop = True
        Me.labelunit5.BackColor = System.Drawing.Color.LavenderBlush
        Me.labelunit5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelunit5.Location = New System.Drawing.Point(204, 85)
        Me.labelunit5.Name = "labelunit5"
        Me.labelunit5.Size = New System.Drawing.Size(26, 12)
        Me.labelunit5.TabIndex = 374
        Me.labelunit5.Text = "D5b"
        Me.labelunit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labelunit4
        '
        Me.labelunit4.AllowDrop = True
        Me.labelunit4.BackColor = System.Drawing.Color.LavenderBlush
        Me.labelunit4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' labelunit4 is the leftmost tile of the bottom row. Its caption DOI is also the caption
        ' of the first box in the second check box column.
        Me.labelunit4.Location = New System.Drawing.Point(1, 85)
        Me.labelunit4.Name = "labelunit4"
        Me.labelunit4.Size = New System.Drawing.Size(26, 12)
        Me.labelunit4.TabIndex = 373
        Me.labelunit4.Text = "DOI"
        Me.labelunit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labelunit3
        '
        Me.labelunit3.AllowDrop = True
        Me.labelunit3.BackColor = System.Drawing.Color.LavenderBlush
        Me.labelunit3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelunit3.Location = New System.Drawing.Point(117, 85)
        Me.labelunit3.Name = "labelunit3"
        Me.labelunit3.Size = New System.Drawing.Size(26, 12)
        Me.labelunit3.TabIndex = 372
        Me.labelunit3.Text = "D3b"
        Me.labelunit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labelunit2
        '
        Me.labelunit2.AllowDrop = True
        Me.labelunit2.BackColor = System.Drawing.Color.LavenderBlush
        Me.labelunit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelunit2.Location = New System.Drawing.Point(88, 85)
        Me.labelunit2.Name = "labelunit2"
        Me.labelunit2.Size = New System.Drawing.Size(26, 12)
        Me.labelunit2.TabIndex = 371
        Me.labelunit2.Text = "LLB3"
        Me.labelunit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labelunit1
        '
        Me.labelunit1.AllowDrop = True
        Me.labelunit1.BackColor = System.Drawing.Color.LavenderBlush
        Me.labelunit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelunit1.Location = New System.Drawing.Point(59, 85)
        Me.labelunit1.Name = "labelunit1"
        Me.labelunit1.Size = New System.Drawing.Size(26, 12)
        Me.labelunit1.TabIndex = 370
        Me.labelunit1.Text = "D0b"
        Me.labelunit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labelunit0
        '
        Me.labelunit0.AllowDrop = True
        Me.labelunit0.BackColor = System.Drawing.Color.LavenderBlush
        Me.labelunit0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelunit0.Location = New System.Drawing.Point(30, 85)
        Me.labelunit0.Name = "labelunit0"
        Me.labelunit0.Size = New System.Drawing.Size(26, 12)
        Me.labelunit0.TabIndex = 369
        Me.labelunit0.Text = "D7"
        Me.labelunit0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7LPcheck
        '
        Me.D7LPcheck.AutoSize = True
        Me.D7LPcheck.Enabled = False
        Me.D7LPcheck.Location = New System.Drawing.Point(65, 507)
        Me.D7LPcheck.Name = "LLB3"
        Me.D7LPcheck.Size = New System.Drawing.Size(45, 17)
        Me.D7LPcheck.TabIndex = 384
        Me.D7LPcheck.Text = "LLB3"
        Me.D7LPcheck.UseVisualStyleBackColor = True
        '
        'D6LPCheck
        '
        Me.D6LPCheck.AutoSize = True
        Me.D6LPCheck.Enabled = False
        Me.D6LPCheck.Location = New System.Drawing.Point(65, 494)
        Me.D6LPCheck.Name = "D6b"
        Me.D6LPCheck.Size = New System.Drawing.Size(45, 17)
        Me.D6LPCheck.TabIndex = 383
        Me.D6LPCheck.Text = "D6b"
        Me.D6LPCheck.UseVisualStyleBackColor = True
        '
        'D5LPCheck
        '
        Me.D5LPCheck.AutoSize = True
        Me.D5LPCheck.Enabled = False
        Me.D5LPCheck.Location = New System.Drawing.Point(65, 481)
        Me.D5LPCheck.Name = "D7b"
        Me.D5LPCheck.Size = New System.Drawing.Size(45, 17)
        Me.D5LPCheck.TabIndex = 382
        Me.D5LPCheck.Text = "D7b"
        Me.D5LPCheck.UseVisualStyleBackColor = True
        '
        'D4LPCheck
        '
        Me.D4LPCheck.AutoSize = True
        Me.D4LPCheck.Enabled = False
        Me.D4LPCheck.Location = New System.Drawing.Point(65, 468)
        Me.D4LPCheck.Name = "D3b"
        Me.D4LPCheck.Size = New System.Drawing.Size(45, 17)
        Me.D4LPCheck.TabIndex = 381
        Me.D4LPCheck.Text = "D3b"
        Me.D4LPCheck.UseVisualStyleBackColor = True
        '
        'ComboboxDO4
        '
        Me.ComboboxDO4.AutoSize = True
        Me.ComboboxDO4.Enabled = False
        Me.ComboboxDO4.Location = New System.Drawing.Point(65, 455)
        Me.ComboboxDO4.Name = "LLB3"
        Me.ComboboxDO4.Size = New System.Drawing.Size(45, 17)
        Me.ComboboxDO4.TabIndex = 380
        Me.ComboboxDO4.Text = "LLB3"
        Me.ComboboxDO4.UseVisualStyleBackColor = True
        '
        'D3LPCheck
        '
        Me.D3LPCheck.AutoSize = True
        Me.D3LPCheck.Enabled = False
        Me.D3LPCheck.Location = New System.Drawing.Point(65, 442)
        Me.D3LPCheck.Name = "D0b"
        Me.D3LPCheck.Size = New System.Drawing.Size(45, 17)
        Me.D3LPCheck.TabIndex = 379
        Me.D3LPCheck.Text = "D0b"
        Me.D3LPCheck.UseVisualStyleBackColor = True
        '
        'D2LPCheck
        '
        Me.D2LPCheck.AutoSize = True
        Me.D2LPCheck.Enabled = False
        Me.D2LPCheck.Location = New System.Drawing.Point(65, 429)
        Me.D2LPCheck.Name = "D7"
        Me.D2LPCheck.Size = New System.Drawing.Size(45, 17)
        Me.D2LPCheck.TabIndex = 378
        Me.D2LPCheck.Text = "D7"
        Me.D2LPCheck.UseVisualStyleBackColor = True
        '
        'D1LPCheck
        '
        Me.D1LPCheck.AutoSize = True
        ' D1LPCheck is the top box of the second column, at Y=416, level with shape1 in the first
        ' column and DAO3LPCheck in the third.
        Me.D1LPCheck.Enabled = False
        Me.D1LPCheck.Location = New System.Drawing.Point(65, 416)
        Me.D1LPCheck.Name = "DOI"
        Me.D1LPCheck.Size = New System.Drawing.Size(45, 17)
        Me.D1LPCheck.TabIndex = 377
        Me.D1LPCheck.Text = "DOI"
        Me.D1LPCheck.UseVisualStyleBackColor = True
        '
        'labelunit15
        '
        Me.labelunit15.AllowDrop = True
        Me.labelunit15.BackColor = System.Drawing.Color.LavenderBlush
        Me.labelunit15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelunit15.Location = New System.Drawing.Point(149, 15)
        Me.labelunit15.Name = "labelunit15"
        Me.labelunit15.Size = New System.Drawing.Size(26, 12)
        Me.labelunit15.TabIndex = 392
        Me.labelunit15.Text = "GPIO15"
        Me.labelunit15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labelunit14
        '
        Me.labelunit14.AllowDrop = True
        Me.labelunit14.BackColor = System.Drawing.Color.LavenderBlush
        Me.labelunit14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelunit14.Location = New System.Drawing.Point(178, 15)
        Me.labelunit14.Name = "labelunit14"
        Me.labelunit14.Size = New System.Drawing.Size(26, 12)
        Me.labelunit14.TabIndex = 391
        Me.labelunit14.Text = "GPIO14"
        Me.labelunit14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labelunit13
        '
        Me.labelunit13.AllowDrop = True
        Me.labelunit13.BackColor = System.Drawing.Color.LavenderBlush
        Me.labelunit13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelunit13.Location = New System.Drawing.Point(207, 15)
        Me.labelunit13.Name = "labelunit13"
        Me.labelunit13.Size = New System.Drawing.Size(26, 12)
        Me.labelunit13.TabIndex = 390
        Me.labelunit13.Text = "D5b"
        Me.labelunit13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labelunit12
        '
        Me.labelunit12.AllowDrop = True
        Me.labelunit12.BackColor = System.Drawing.Color.LavenderBlush
        Me.labelunit12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' labelunit12 is the leftmost tile of the second row. Its caption GPIO12 heads the third
        ' check box column.
        Me.labelunit12.Location = New System.Drawing.Point(4, 15)
        Me.labelunit12.Name = "labelunit12"
        Me.labelunit12.Size = New System.Drawing.Size(26, 12)
        Me.labelunit12.TabIndex = 389
        Me.labelunit12.Text = "GPIO12"
        Me.labelunit12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labelunit11
        '
        Me.labelunit11.AllowDrop = True
        Me.labelunit11.BackColor = System.Drawing.Color.LavenderBlush
        Me.labelunit11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelunit11.Location = New System.Drawing.Point(120, 15)
        Me.labelunit11.Name = "labelunit11"
        Me.labelunit11.Size = New System.Drawing.Size(26, 12)
        Me.labelunit11.TabIndex = 388
        Me.labelunit11.Text = "GPIO11"
        Me.labelunit11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labelunit10
        '
        Me.labelunit10.AllowDrop = True
        Me.labelunit10.BackColor = System.Drawing.Color.LavenderBlush
        Me.labelunit10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelunit10.Location = New System.Drawing.Point(91, 15)
        Me.labelunit10.Name = "labelunit10"
        Me.labelunit10.Size = New System.Drawing.Size(26, 12)
        Me.labelunit10.TabIndex = 387
        Me.labelunit10.Text = "GPIO10"
        Me.labelunit10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labelunit9
        '
        Me.labelunit9.AllowDrop = True
        Me.labelunit9.BackColor = System.Drawing.Color.LavenderBlush
        Me.labelunit9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelunit9.Location = New System.Drawing.Point(62, 15)
        Me.labelunit9.Name = "labelunit9"
        Me.labelunit9.Size = New System.Drawing.Size(26, 12)
        Me.labelunit9.TabIndex = 386
        Me.labelunit9.Text = "GPIO9"
        Me.labelunit9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labelunit8
        '
        Me.labelunit8.AllowDrop = True
        Me.labelunit8.BackColor = System.Drawing.Color.LavenderBlush
        Me.labelunit8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelunit8.Location = New System.Drawing.Point(33, 15)
        Me.labelunit8.Name = "labelunit8"
        Me.labelunit8.Size = New System.Drawing.Size(26, 12)
        Me.labelunit8.TabIndex = 385
        Me.labelunit8.Text = "GPIO8"
        Me.labelunit8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DAI8CB
        '
        Me.DAI8CB.AllowDrop = True
        Me.DAI8CB.BackColor = System.Drawing.Color.LavenderBlush
        Me.DAI8CB.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The left side column of tiles stands at X=1 and steps down by 14 pixels: DAI8CB at 29,
        ' DAI9CB at 43, DAO10CB at 57 and DAO11CB at 71. It fills the gap between the top rows and
        ' the bottom row at Y=85. A second column at X=207 mirrors it on the right.
        Me.DAI8CB.Location = New System.Drawing.Point(1, 29)
        Me.DAI8CB.Name = "DAI8CB"
        Me.DAI8CB.Size = New System.Drawing.Size(26, 12)
        Me.DAI8CB.TabIndex = 393
        Me.DAI8CB.Text = "DAI8"
        Me.DAI8CB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DAI9CB
        '
        Me.DAI9CB.AllowDrop = True
        Me.DAI9CB.BackColor = System.Drawing.Color.LavenderBlush
        Me.DAI9CB.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAI9CB.Location = New System.Drawing.Point(1, 43)
        Me.DAI9CB.Name = "DAI9CB"
        Me.DAI9CB.Size = New System.Drawing.Size(26, 12)
        Me.DAI9CB.TabIndex = 394
        Me.DAI9CB.Text = "DAI9"
        Me.DAI9CB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DAO10CB
        '
        Me.DAO10CB.AllowDrop = True
        Me.DAO10CB.BackColor = System.Drawing.Color.LavenderBlush
        Me.DAO10CB.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAO10CB.Location = New System.Drawing.Point(1, 57)
        Me.DAO10CB.Name = "DAO10CB"
        Me.DAO10CB.Size = New System.Drawing.Size(26, 12)
        Me.DAO10CB.TabIndex = 395
        Me.DAO10CB.Text = "DAO10"
        Me.DAO10CB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DAO11CB
        '
        Me.DAO11CB.AllowDrop = True
        Me.DAO11CB.BackColor = System.Drawing.Color.LavenderBlush
        Me.DAO11CB.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAO11CB.Location = New System.Drawing.Point(1, 71)
        Me.DAO11CB.Name = "DAO11CB"
        Me.DAO11CB.Size = New System.Drawing.Size(26, 12)
        Me.DAO11CB.TabIndex = 396
        Me.DAO11CB.Text = "DAO11"
        Me.DAO11CB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DAO8LPCheck
        '
        Me.DAO8LPCheck.AutoSize = True
        Me.DAO8LPCheck.Enabled = False
        Me.DAO8LPCheck.Location = New System.Drawing.Point(119, 507)
        Me.DAO8LPCheck.Name = "DAI13"
        Me.DAO8LPCheck.Size = New System.Drawing.Size(46, 17)
        Me.DAO8LPCheck.TabIndex = 404
        Me.DAO8LPCheck.Text = "DAI13"
        Me.DAO8LPCheck.UseVisualStyleBackColor = True
        '
        'DAO7LPCheck
        '
        Me.DAO7LPCheck.AutoSize = True
        Me.DAO7LPCheck.Enabled = False
        Me.DAO7LPCheck.Location = New System.Drawing.Point(119, 494)
        Me.DAO7LPCheck.Name = "GPIO14"
        Me.DAO7LPCheck.Size = New System.Drawing.Size(46, 17)
        Me.DAO7LPCheck.TabIndex = 403
        Me.DAO7LPCheck.Text = "GPIO14"
        Me.DAO7LPCheck.UseVisualStyleBackColor = True
        '
        'DAO6LPCheck
        '
        Me.DAO6LPCheck.AutoSize = True
        Me.DAO6LPCheck.Enabled = False
        Me.DAO6LPCheck.Location = New System.Drawing.Point(119, 481)
        Me.DAO6LPCheck.Name = "GPIO15"
        Me.DAO6LPCheck.Size = New System.Drawing.Size(46, 17)
        Me.DAO6LPCheck.TabIndex = 402
        Me.DAO6LPCheck.Text = "GPIO15"
        Me.DAO6LPCheck.UseVisualStyleBackColor = True
        '
        'DAI5LPCheck
        '
        Me.DAI5LPCheck.AutoSize = True
        Me.DAI5LPCheck.Enabled = False
        Me.DAI5LPCheck.Location = New System.Drawing.Point(119, 468)
        Me.DAI5LPCheck.Name = "GPIO11"
        Me.DAI5LPCheck.Size = New System.Drawing.Size(46, 17)
        Me.DAI5LPCheck.TabIndex = 401
        Me.DAI5LPCheck.Text = "GPIO11"
        Me.DAI5LPCheck.UseVisualStyleBackColor = True
        '
        'DAI3LPCheck
        '
        Me.DAI3LPCheck.AutoSize = True
        Me.DAI3LPCheck.Enabled = False
        Me.DAI3LPCheck.Location = New System.Drawing.Point(119, 455)
        Me.DAI3LPCheck.Name = "GPIO10"
        Me.DAI3LPCheck.Size = New System.Drawing.Size(46, 17)
        Me.DAI3LPCheck.TabIndex = 400
        Me.DAI3LPCheck.Text = "GPIO10"
        Me.DAI3LPCheck.UseVisualStyleBackColor = True
        '
        'DAI4LPCheck
        '
        Me.DAI4LPCheck.AutoSize = True
        Me.DAI4LPCheck.Enabled = False
        Me.DAI4LPCheck.Location = New System.Drawing.Point(119, 442)
        Me.DAI4LPCheck.Name = "GPIO9"
        Me.DAI4LPCheck.Size = New System.Drawing.Size(46, 17)
        Me.DAI4LPCheck.TabIndex = 399
        Me.DAI4LPCheck.Text = "GPIO9"
        Me.DAI4LPCheck.UseVisualStyleBackColor = True
        '
        'DAO4LPCheck
        '
        Me.DAO4LPCheck.AutoSize = True
        Me.DAO4LPCheck.Enabled = False
        Me.DAO4LPCheck.Location = New System.Drawing.Point(119, 429)
        Me.DAO4LPCheck.Name = "GPIO8"
        Me.DAO4LPCheck.Size = New System.Drawing.Size(46, 17)
        Me.DAO4LPCheck.TabIndex = 398
        Me.DAO4LPCheck.Text = "GPIO8"
        Me.DAO4LPCheck.UseVisualStyleBackColor = True
        '
        'DAO3LPCheck
        '
        Me.DAO3LPCheck.AutoSize = True
        Me.DAO3LPCheck.Enabled = False
        ' DAO3LPCheck is the top box of the third column, at Y=416. Its caption comes from
        ' labelunit12, the leftmost tile of the second row.
        Me.DAO3LPCheck.Location = New System.Drawing.Point(119, 416)
        Me.DAO3LPCheck.Name = "GPIO12"
        Me.DAO3LPCheck.Size = New System.Drawing.Size(46, 17)
        Me.DAO3LPCheck.TabIndex = 397
        Me.DAO3LPCheck.Text = "GPIO12"
        Me.DAO3LPCheck.UseVisualStyleBackColor = True
        '
        'dds0
        '
        Me.dds0.AllowDrop = True
        Me.dds0.BackColor = System.Drawing.SystemColors.Control
        Me.dds0.Enabled = False
        Me.dds0.Location = New System.Drawing.Point(174, 416)
        Me.dds0.Name = "DAI8"
        Me.dds0.Size = New System.Drawing.Size(48, 12)
        Me.dds0.TabIndex = 405
        Me.dds0.Text = "DAI8"
        Me.dds0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'odd7
        '
        Me.odd7.AllowDrop = True
        Me.odd7.BackColor = System.Drawing.SystemColors.Control
        Me.odd7.Enabled = False
        Me.odd7.Location = New System.Drawing.Point(174, 429)
        Me.odd7.Name = "DAI9"
        Me.odd7.Size = New System.Drawing.Size(48, 12)
        Me.odd7.TabIndex = 406
        Me.odd7.Text = "DAI9"
        Me.odd7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_odd10
        '
        Me._odd10.AllowDrop = True
        Me._odd10.BackColor = System.Drawing.SystemColors.Control
        Me._odd10.Enabled = False
        Me._odd10.Location = New System.Drawing.Point(174, 443)
        Me._odd10.Name = "DAO10"
        Me._odd10.Size = New System.Drawing.Size(48, 12)
        Me._odd10.TabIndex = 407
        Me._odd10.Text = "DAO10"
        Me._odd10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'odd6
        '
        Me.odd6.AllowDrop = True
        Me.odd6.BackColor = System.Drawing.SystemColors.Control
        Me.odd6.Enabled = False
        Me.odd6.Location = New System.Drawing.Point(174, 456)
        ' Like the check boxes, these labels take their caption as their Name, so a lookup by key
        ' uses strings such as "DAO11" rather than field names like odd6.
        Me.odd6.Name = "DAO11"
        Me.odd6.Size = New System.Drawing.Size(48, 12)
        Me.odd6.TabIndex = 408
        Me.odd6.Text = "DAO11"
        Me.odd6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'odd5
        '
        Me.odd5.AllowDrop = True
        Me.odd5.BackColor = System.Drawing.SystemColors.Control
        Me.odd5.Enabled = False
        Me.odd5.Location = New System.Drawing.Point(174, 469)
        Me.odd5.Name = "DAI8"
        Me.odd5.Size = New System.Drawing.Size(48, 12)
        Me.odd5.TabIndex = 409
        Me.odd5.Text = "DAI8"
        Me.odd5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'odd4
        '
        Me.odd4.AllowDrop = True
        Me.odd4.BackColor = System.Drawing.SystemColors.Control
        Me.odd4.Enabled = False
        Me.odd4.Location = New System.Drawing.Point(174, 482)
        Me.odd4.Name = "DAI7"
        Me.odd4.Size = New System.Drawing.Size(48, 12)
        Me.odd4.TabIndex = 410
        Me.odd4.Text = "DAI7"
        Me.odd4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'odd3
        '
        Me.odd3.AllowDrop = True
        Me.odd3.BackColor = System.Drawing.SystemColors.Control
        Me.odd3.Enabled = False
        Me.odd3.Location = New System.Drawing.Point(174, 495)
        Me.odd3.Name = "LLB3"
        Me.odd3.Size = New System.Drawing.Size(48, 12)
        Me.odd3.TabIndex = 411
        Me.odd3.Text = "LLB3"
        Me.odd3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'odd2
        '
        Me.odd2.AllowDrop = True
        Me.odd2.BackColor = System.Drawing.SystemColors.Control
        Me.odd2.Enabled = False
        Me.odd2.Location = New System.Drawing.Point(174, 508)
        Me.odd2.Name = "DOI"
        Me.odd2.Size = New System.Drawing.Size(48, 12)
        Me.odd2.TabIndex = 412
        Me.odd2.Text = "DOI"
        Me.odd2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labelunit17
        '
        Me.labelunit17.AllowDrop = True
        Me.labelunit17.BackColor = System.Drawing.Color.LavenderBlush
        Me.labelunit17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelunit17.Location = New System.Drawing.Point(207, 71)
        Me.labelunit17.Name = "labelunit17"
        Me.labelunit17.Size = New System.Drawing.Size(26, 12)
        Me.labelunit17.TabIndex = 416
        Me.labelunit17.Text = "DOI"
        Me.labelunit17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labelunit16
        '
        Me.labelunit16.AllowDrop = True
        Me.labelunit16.BackColor = System.Drawing.Color.LavenderBlush
        Me.labelunit16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelunit16.Location = New System.Drawing.Point(207, 57)
        Me.labelunit16.Name = "labelunit16"
        Me.labelunit16.Size = New System.Drawing.Size(26, 12)
        Me.labelunit16.TabIndex = 415
        Me.labelunit16.Text = "LLB3"
        Me.labelunit16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labelunit18
        '
        Me.labelunit18.AllowDrop = True
        Me.labelunit18.BackColor = System.Drawing.Color.LavenderBlush
        Me.labelunit18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelunit18.Location = New System.Drawing.Point(207, 43)
        Me.labelunit18.Name = "labelunit18"
        Me.labelunit18.Size = New System.Drawing.Size(26, 12)
        Me.labelunit18.TabIndex = 414
        Me.labelunit18.Text = "DAI7"
        Me.labelunit18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labelunit19
        '
        Me.labelunit19.AllowDrop = True
        Me.labelunit19.BackColor = System.Drawing.Color.LavenderBlush
        Me.labelunit19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelunit19.Location = New System.Drawing.Point(207, 29)
        Me.labelunit19.Name = "labelunit19"
        Me.labelunit19.Size = New System.Drawing.Size(26, 12)
        Me.labelunit19.TabIndex = 413
        Me.labelunit19.Text = "DAI8"
        Me.labelunit19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Heading
        '
        Me.Heading.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Heading.Location = New System.Drawing.Point(3, 104)
        Me.Heading.Name = "Heading"
        Me.Heading.Size = New System.Drawing.Size(231, 22)
        Me.Heading.TabIndex = 417
        Me.Heading.Text = "Oscilloscope vs. BLI"
        Me.Heading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InterfaceT
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        ' The client size is the same as ShapeContainer1's size and just encloses the content. The
        ' rightmost tiles end at X=233, and the lowest check boxes end at 507 + 17 = 524.
        Me.ClientSize = New System.Drawing.Size(234, 525)
        ' Assigning the strip to the form's ContextMenuStrip property makes a right-click on the
        ' form open the Open, Save As and Show File menu.
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        ' Controls.Add order sets the z-order: the first control added is frontmost and each later
        ' one lies behind the ones before it. Heading is therefore on top, and where two controls
        ' overlap, the one added earlier covers the other.
        Me.Controls.Add(Me.Heading)
        Me.Controls.Add(Me.labelunit17)
        Me.Controls.Add(Me.labelunit16)
        Me.Controls.Add(Me.labelunit18)
        Me.Controls.Add(Me.labelunit19)
        Me.Controls.Add(Me.odd2)
        Me.Controls.Add(Me.odd3)
        Me.Controls.Add(Me.odd4)
        Me.Controls.Add(Me.odd5)
        Me.Controls.Add(Me.odd6)
        Me.Controls.Add(Me._odd10)
        Me.Controls.Add(Me.odd7)
        Me.Controls.Add(Me.dds0)
        Me.Controls.Add(Me.DAO8LPCheck)
        Me.Controls.Add(Me.DAO7LPCheck)
        Me.Controls.Add(Me.DAO6LPCheck)
        Me.Controls.Add(Me.DAI5LPCheck)
        Me.Controls.Add(Me.DAI3LPCheck)
        Me.Controls.Add(Me.DAI4LPCheck)
        Me.Controls.Add(Me.DAO4LPCheck)
        Me.Controls.Add(Me.DAO3LPCheck)
        Me.Controls.Add(Me.DAO11CB)
        Me.Controls.Add(Me.DAO10CB)
        Me.Controls.Add(Me.DAI9CB)
        Me.Controls.Add(Me.DAI8CB)
        Me.Controls.Add(Me.labelunit15)
        Me.Controls.Add(Me.labelunit14)
        Me.Controls.Add(Me.labelunit13)
        Me.Controls.Add(Me.labelunit12)
        Me.Controls.Add(Me.labelunit11)
        Me.Controls.Add(Me.labelunit10)
        Me.Controls.Add(Me.labelunit9)
        Me.Controls.Add(Me.labelunit8)
        Me.Controls.Add(Me.D7LPcheck)
        Me.Controls.Add(Me.D6LPCheck)
        Me.Controls.Add(Me.D5LPCheck)
        Me.Controls.Add(Me.D4LPCheck)
        Me.Controls.Add(Me.ComboboxDO4)
        Me.Controls.Add(Me.D3LPCheck)
        Me.Controls.Add(Me.D2LPCheck)
        Me.Controls.Add(Me.D1LPCheck)
        Me.Controls.Add(Me.labelunit7)
        Me.Controls.Add(Me.labelunit6)
        Me.Controls.Add(Me.labelunit5)
        Me.Controls.Add(Me.labelunit4)
        Me.Controls.Add(Me.labelunit3)
        Me.Controls.Add(Me.labelunit2)
        Me.Controls.Add(Me.labelunit1)
        Me.Controls.Add(Me.labelunit0)
        Me.Controls.Add(Me.ComboboxDAO5)
        Me.Controls.Add(Me.LiteralDAI3)
        Me.Controls.Add(Me.LiteralDAI4)
        Me.Controls.Add(Me.LiteralDAI5)
        Me.Controls.Add(Me.LiteralDAP1)
        Me.Controls.Add(Me.EditableLiteraDAP2)
        Me.Controls.Add(Me.LLB1BcomboApdS)
        Me.Controls.Add(Me.comboLLB1Ato)
        Me.Controls.Add(Me.LLB1AcomboApdS)
        Me.Controls.Add(Me.LLB1AcomboApdG)
        Me.Controls.Add(Me.DBScomboatt2)
        Me.Controls.Add(Me.comboGalvoYAttach)
        Me.Controls.Add(Me.APTLabel)
        Me.Controls.Add(Me.APT2Label)
        Me.Controls.Add(Me.DAP3Label)
        Me.Controls.Add(Me.LLB1BP)
        Me.Controls.Add(Me.LLB1AP)
        Me.Controls.Add(Me.DBS)
        Me.Controls.Add(Me.mzd)
        Me.Controls.Add(Me.PMT2label)
        Me.Controls.Add(Me.PMTlabel)
        Me.Controls.Add(Me.ddAll)
        Me.Controls.Add(Me.ddA2)
        Me.Controls.Add(Me.ddA1)
        Me.Controls.Add(Me.CustomDataLabel)
        Me.Controls.Add(Me.label20)
        Me.Controls.Add(Me.shape1)
        Me.Controls.Add(Me.label59)
        Me.Controls.Add(Me.label60)
        Me.Controls.Add(Me._P)
        Me.Controls.Add(Me.label21)
        Me.Controls.Add(Me._controlPort)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me._ChannelBaud)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.DAP2CB)
        Me.Controls.Add(Me.DAP1CB)
        ' ShapeContainer1 is added last, so it lies behind every other control. Its lines show
        ' only where no opaque control covers them. For example, labelunit12 (X 4 to 30, Y 15 to
        ' 27) hides the part of the red line at X=28 that runs from Y 15 to 18.
        Me.Controls.Add(Me.ShapeContainer1)
        ' With no border style, the panel has no title bar, frame or resize grip, so the user
        ' cannot move or resize it directly.
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InterfaceT"
        Me.ShowIcon = False
        ' Turning off ShowIcon and ShowInTaskbar keeps the panel from getting its own icon or
        ' taskbar button.
        Me.ShowInTaskbar = False
        ' A Manual start position leaves placement to the form's Location. Code that shows the
        ' panel must set Location first, or the panel opens wherever Location already points.
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "InterfaceT"
        ' The strip's layout is resumed before the form's, in the reverse order of the two
        ' SuspendLayout calls. Passing False resumes layout without running a layout pass at once.
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        ' One explicit layout pass runs here, after every control has been added and sized, in
        ' place of the passes that were held back while layout was suspended.
        Me.PerformLayout()

    End Sub

    ' Contrôles de l'autre panneau que construit Construire_Autre_Panneau.
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend makes these fields visible to all code in the same assembly. WithEvents lets methods
    ''' with a Handles clause attach to their events, and in Visual Basic, assigning a new instance
    ''' to a WithEvents field moves those handlers from the old object to the new one.
    ''' </summary>
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' Only eight of the line shapes have fields declared here, LineShape1 is not among them, and
    ''' all ten are still reachable through ShapeContainer1.Shapes.
    ''' </summary>
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape19 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape17 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape18 As Microsoft.VisualBasic.PowerPacks.LineShape
    ''' <summary>
    ''' The menu items are WithEvents fields, so a Click handler bound with Handles follows
    ''' whichever instance the field currently holds.
    ''' </summary>
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RevealFileInExplorerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _ChannelBaud As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick through the message loop on the UI thread, so a Tick
    ''' handler can touch these controls directly.
    ''' </summary>
    Friend WithEvents SettleTimer As System.Windows.Forms.Timer
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents _controlPort As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' label21 is declared as a ComboBox, matching its construction and its place in the combo box
    ''' column.
    ''' </summary>
    Friend WithEvents label21 As System.Windows.Forms.ComboBox
    Friend WithEvents _P As System.Windows.Forms.CheckBox
    Friend WithEvents label59 As System.Windows.Forms.Label
    Friend WithEvents label60 As System.Windows.Forms.Label
    Friend WithEvents shape1 As System.Windows.Forms.CheckBox
    Friend WithEvents label20 As System.Windows.Forms.CheckBox
    Friend WithEvents CustomDataLabel As System.Windows.Forms.Label
    Friend WithEvents ddA1 As System.Windows.Forms.Label
    Friend WithEvents ddA2 As System.Windows.Forms.Label
    Friend WithEvents ddAll As System.Windows.Forms.Label
    Friend WithEvents PMTlabel As System.Windows.Forms.Label
    Friend WithEvents PMT2label As System.Windows.Forms.Label
    Friend WithEvents DAP1CB As System.Windows.Forms.Label
    Friend WithEvents DAP2CB As System.Windows.Forms.Label
    Friend WithEvents mzd As System.Windows.Forms.Label
    Friend WithEvents DBS As System.Windows.Forms.Label
    Friend WithEvents LLB1AP As System.Windows.Forms.Label
    Friend WithEvents LLB1BP As System.Windows.Forms.Label
    Friend WithEvents DAP3Label As System.Windows.Forms.Label
    Friend WithEvents APT2Label As System.Windows.Forms.Label
    Friend WithEvents APTLabel As System.Windows.Forms.Label
    Friend WithEvents comboGalvoYAttach As System.Windows.Forms.ComboBox
    Friend WithEvents DBScomboatt2 As System.Windows.Forms.ComboBox
    Friend WithEvents LLB1AcomboApdG As System.Windows.Forms.ComboBox
    Friend WithEvents LLB1AcomboApdS As System.Windows.Forms.ComboBox
    Friend WithEvents comboLLB1Ato As System.Windows.Forms.ComboBox
    Friend WithEvents LLB1BcomboApdS As System.Windows.Forms.ComboBox
    Friend WithEvents EditableLiteraDAP2 As System.Windows.Forms.CheckBox
    Friend WithEvents LiteralDAP1 As System.Windows.Forms.CheckBox
    Friend WithEvents LiteralDAI5 As System.Windows.Forms.CheckBox
    Friend WithEvents LiteralDAI4 As System.Windows.Forms.CheckBox
    Friend WithEvents LiteralDAI3 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboboxDAO5 As System.Windows.Forms.CheckBox
    Friend WithEvents labelunit7 As System.Windows.Forms.Label
    Friend WithEvents labelunit6 As System.Windows.Forms.Label
    Friend WithEvents labelunit5 As System.Windows.Forms.Label
    Friend WithEvents labelunit4 As System.Windows.Forms.Label
    Friend WithEvents labelunit3 As System.Windows.Forms.Label
    Friend WithEvents labelunit2 As System.Windows.Forms.Label
    Friend WithEvents labelunit1 As System.Windows.Forms.Label
    Friend WithEvents labelunit0 As System.Windows.Forms.Label
    Friend WithEvents D7LPcheck As System.Windows.Forms.CheckBox
    Friend WithEvents D6LPCheck As System.Windows.Forms.CheckBox
    Friend WithEvents D5LPCheck As System.Windows.Forms.CheckBox
    Friend WithEvents D4LPCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ComboboxDO4 As System.Windows.Forms.CheckBox
    Friend WithEvents D3LPCheck As System.Windows.Forms.CheckBox
    Friend WithEvents D2LPCheck As System.Windows.Forms.CheckBox
    Friend WithEvents D1LPCheck As System.Windows.Forms.CheckBox
    Friend WithEvents labelunit15 As System.Windows.Forms.Label
    Friend WithEvents labelunit14 As System.Windows.Forms.Label
    Friend WithEvents labelunit13 As System.Windows.Forms.Label
    Friend WithEvents labelunit12 As System.Windows.Forms.Label
    Friend WithEvents labelunit11 As System.Windows.Forms.Label
    Friend WithEvents labelunit10 As System.Windows.Forms.Label
    Friend WithEvents labelunit9 As System.Windows.Forms.Label
    Friend WithEvents labelunit8 As System.Windows.Forms.Label
    Friend WithEvents DAI8CB As System.Windows.Forms.Label
    Friend WithEvents DAI9CB As System.Windows.Forms.Label
    Friend WithEvents DAO10CB As System.Windows.Forms.Label
    Friend WithEvents DAO11CB As System.Windows.Forms.Label
    Friend WithEvents DAO8LPCheck As System.Windows.Forms.CheckBox
    Friend WithEvents DAO7LPCheck As System.Windows.Forms.CheckBox
    Friend WithEvents DAO6LPCheck As System.Windows.Forms.CheckBox
    Friend WithEvents DAI5LPCheck As System.Windows.Forms.CheckBox
    Friend WithEvents DAI3LPCheck As System.Windows.Forms.CheckBox
    Friend WithEvents DAI4LPCheck As System.Windows.Forms.CheckBox
    Friend WithEvents DAO4LPCheck As System.Windows.Forms.CheckBox
    Friend WithEvents DAO3LPCheck As System.Windows.Forms.CheckBox
    Friend WithEvents dds0 As System.Windows.Forms.Label
    Friend WithEvents odd7 As System.Windows.Forms.Label
    Friend WithEvents _odd10 As System.Windows.Forms.Label
    Friend WithEvents odd6 As System.Windows.Forms.Label
    Friend WithEvents odd5 As System.Windows.Forms.Label
    Friend WithEvents odd4 As System.Windows.Forms.Label
    Friend WithEvents odd3 As System.Windows.Forms.Label
    Friend WithEvents odd2 As System.Windows.Forms.Label
    Friend WithEvents labelunit17 As System.Windows.Forms.Label
    Friend WithEvents labelunit16 As System.Windows.Forms.Label
    Friend WithEvents labelunit18 As System.Windows.Forms.Label
    Friend WithEvents labelunit19 As System.Windows.Forms.Label
    ''' <summary>
    ''' Heading is declared last, but it was added to Controls first, which makes it the frontmost
    ''' control on the panel.
    ''' </summary>
    Friend WithEvents Heading As System.Windows.Forms.Label

End Class
