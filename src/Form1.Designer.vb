<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NameLabel As System.Windows.Forms.Label
        Dim StraßeLabel As System.Windows.Forms.Label
        Dim NrLabel As System.Windows.Forms.Label
        Dim PLZLabel As System.Windows.Forms.Label
        Dim OrtLabel As System.Windows.Forms.Label
        Dim EMailLabel As System.Windows.Forms.Label
        Dim TelefonLabel As System.Windows.Forms.Label
        Dim HandyLabel As System.Windows.Forms.Label
        Dim BemerkungLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Tabelle1BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.Tabelle1BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.StraßeTextBox = New System.Windows.Forms.TextBox()
        Me.NrTextBox = New System.Windows.Forms.TextBox()
        Me.PLZTextBox = New System.Windows.Forms.TextBox()
        Me.OrtTextBox = New System.Windows.Forms.TextBox()
        Me.EMailTextBox = New System.Windows.Forms.TextBox()
        Me.TelefonTextBox = New System.Windows.Forms.TextBox()
        Me.HandyTextBox = New System.Windows.Forms.TextBox()
        Me.BemerkungTextBox = New System.Windows.Forms.TextBox()
        Me.Suche_NameToolStrip = New System.Windows.Forms.ToolStrip()
        Me.NameToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.NameToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Suche_NameToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Tabelle1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbKontakteDataSet = New SDatebank_Kontakte.dbKontakteDataSet()
        Me.Tabelle1TableAdapter = New SDatebank_Kontakte.dbKontakteDataSetTableAdapters.Tabelle1TableAdapter()
        Me.TableAdapterManager = New SDatebank_Kontakte.dbKontakteDataSetTableAdapters.TableAdapterManager()
        NameLabel = New System.Windows.Forms.Label()
        StraßeLabel = New System.Windows.Forms.Label()
        NrLabel = New System.Windows.Forms.Label()
        PLZLabel = New System.Windows.Forms.Label()
        OrtLabel = New System.Windows.Forms.Label()
        EMailLabel = New System.Windows.Forms.Label()
        TelefonLabel = New System.Windows.Forms.Label()
        HandyLabel = New System.Windows.Forms.Label()
        BemerkungLabel = New System.Windows.Forms.Label()
        CType(Me.Tabelle1BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tabelle1BindingNavigator.SuspendLayout()
        Me.Suche_NameToolStrip.SuspendLayout()
        CType(Me.Tabelle1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbKontakteDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        NameLabel.Location = New System.Drawing.Point(12, 60)
        NameLabel.Name = "NameLabel"
        NameLabel.Size = New System.Drawing.Size(38, 13)
        NameLabel.TabIndex = 3
        NameLabel.Text = "&Name:"
        AddHandler NameLabel.Click, AddressOf Me.NameLabel_Click
        '
        'StraßeLabel
        '
        StraßeLabel.AutoSize = True
        StraßeLabel.Location = New System.Drawing.Point(12, 86)
        StraßeLabel.Name = "StraßeLabel"
        StraßeLabel.Size = New System.Drawing.Size(41, 13)
        StraßeLabel.TabIndex = 5
        StraßeLabel.Text = "Straße:"
        '
        'NrLabel
        '
        NrLabel.AutoSize = True
        NrLabel.Location = New System.Drawing.Point(271, 86)
        NrLabel.Name = "NrLabel"
        NrLabel.Size = New System.Drawing.Size(21, 13)
        NrLabel.TabIndex = 7
        NrLabel.Text = "Nr:"
        '
        'PLZLabel
        '
        PLZLabel.AutoSize = True
        PLZLabel.Location = New System.Drawing.Point(12, 114)
        PLZLabel.Name = "PLZLabel"
        PLZLabel.Size = New System.Drawing.Size(30, 13)
        PLZLabel.TabIndex = 9
        PLZLabel.Text = "PLZ:"
        '
        'OrtLabel
        '
        OrtLabel.AutoSize = True
        OrtLabel.Location = New System.Drawing.Point(184, 114)
        OrtLabel.Name = "OrtLabel"
        OrtLabel.Size = New System.Drawing.Size(24, 13)
        OrtLabel.TabIndex = 11
        OrtLabel.Text = "Ort:"
        '
        'EMailLabel
        '
        EMailLabel.AutoSize = True
        EMailLabel.Location = New System.Drawing.Point(12, 142)
        EMailLabel.Name = "EMailLabel"
        EMailLabel.Size = New System.Drawing.Size(38, 13)
        EMailLabel.TabIndex = 13
        EMailLabel.Text = "e Mail:"
        '
        'TelefonLabel
        '
        TelefonLabel.AutoSize = True
        TelefonLabel.Location = New System.Drawing.Point(12, 168)
        TelefonLabel.Name = "TelefonLabel"
        TelefonLabel.Size = New System.Drawing.Size(46, 13)
        TelefonLabel.TabIndex = 15
        TelefonLabel.Text = "Telefon:"
        '
        'HandyLabel
        '
        HandyLabel.AutoSize = True
        HandyLabel.Location = New System.Drawing.Point(12, 194)
        HandyLabel.Name = "HandyLabel"
        HandyLabel.Size = New System.Drawing.Size(41, 13)
        HandyLabel.TabIndex = 17
        HandyLabel.Text = "Handy:"
        '
        'BemerkungLabel
        '
        BemerkungLabel.AutoSize = True
        BemerkungLabel.Location = New System.Drawing.Point(12, 220)
        BemerkungLabel.Name = "BemerkungLabel"
        BemerkungLabel.Size = New System.Drawing.Size(64, 13)
        BemerkungLabel.TabIndex = 19
        BemerkungLabel.Text = "Bemerkung:"
        '
        'Tabelle1BindingNavigator
        '
        Me.Tabelle1BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Tabelle1BindingNavigator.BackColor = System.Drawing.Color.Transparent
        Me.Tabelle1BindingNavigator.BindingSource = Me.Tabelle1BindingSource
        Me.Tabelle1BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Tabelle1BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Tabelle1BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripLabel2, Me.Tabelle1BindingNavigatorSaveItem, Me.ToolStripLabel3})
        Me.Tabelle1BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Tabelle1BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Tabelle1BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Tabelle1BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Tabelle1BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Tabelle1BindingNavigator.Name = "Tabelle1BindingNavigator"
        Me.Tabelle1BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Tabelle1BindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tabelle1BindingNavigator.Size = New System.Drawing.Size(484, 25)
        Me.Tabelle1BindingNavigator.TabIndex = 0
        Me.Tabelle1BindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Neu hinzufügen"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.BackColor = System.Drawing.Color.Transparent
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 22)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Löschen"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Vorherige verschieben"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Aktuelle Position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Letzte verschieben"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ActiveLinkColor = System.Drawing.Color.White
        Me.ToolStripLabel2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripLabel2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.Green
        Me.ToolStripLabel2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolStripLabel2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(113, 22)
        Me.ToolStripLabel2.Text = "© 2023 RALRALIA.DE"
        Me.ToolStripLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripLabel2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        '
        'Tabelle1BindingNavigatorSaveItem
        '
        Me.Tabelle1BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tabelle1BindingNavigatorSaveItem.Image = CType(resources.GetObject("Tabelle1BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Tabelle1BindingNavigatorSaveItem.Name = "Tabelle1BindingNavigatorSaveItem"
        Me.Tabelle1BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Tabelle1BindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(43, 22)
        Me.ToolStripLabel3.Text = "&Tabelle"
        '
        'NameTextBox
        '
        Me.NameTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tabelle1BindingSource, "Name", True))
        Me.NameTextBox.Location = New System.Drawing.Point(82, 57)
        Me.NameTextBox.MaxLength = 50
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(271, 20)
        Me.NameTextBox.TabIndex = 4
        '
        'StraßeTextBox
        '
        Me.StraßeTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.StraßeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tabelle1BindingSource, "Straße", True))
        Me.StraßeTextBox.Location = New System.Drawing.Point(82, 83)
        Me.StraßeTextBox.MaxLength = 50
        Me.StraßeTextBox.Name = "StraßeTextBox"
        Me.StraßeTextBox.Size = New System.Drawing.Size(183, 20)
        Me.StraßeTextBox.TabIndex = 6
        '
        'NrTextBox
        '
        Me.NrTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tabelle1BindingSource, "Nr", True))
        Me.NrTextBox.Location = New System.Drawing.Point(293, 83)
        Me.NrTextBox.MaxLength = 10
        Me.NrTextBox.Name = "NrTextBox"
        Me.NrTextBox.Size = New System.Drawing.Size(60, 20)
        Me.NrTextBox.TabIndex = 8
        '
        'PLZTextBox
        '
        Me.PLZTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PLZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tabelle1BindingSource, "PLZ", True))
        Me.PLZTextBox.Location = New System.Drawing.Point(82, 111)
        Me.PLZTextBox.MaxLength = 20
        Me.PLZTextBox.Name = "PLZTextBox"
        Me.PLZTextBox.Size = New System.Drawing.Size(96, 20)
        Me.PLZTextBox.TabIndex = 10
        '
        'OrtTextBox
        '
        Me.OrtTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OrtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tabelle1BindingSource, "Ort", True))
        Me.OrtTextBox.Location = New System.Drawing.Point(214, 111)
        Me.OrtTextBox.MaxLength = 50
        Me.OrtTextBox.Name = "OrtTextBox"
        Me.OrtTextBox.Size = New System.Drawing.Size(139, 20)
        Me.OrtTextBox.TabIndex = 12
        '
        'EMailTextBox
        '
        Me.EMailTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EMailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tabelle1BindingSource, "eMail", True))
        Me.EMailTextBox.Location = New System.Drawing.Point(82, 139)
        Me.EMailTextBox.MaxLength = 50
        Me.EMailTextBox.Name = "EMailTextBox"
        Me.EMailTextBox.Size = New System.Drawing.Size(271, 20)
        Me.EMailTextBox.TabIndex = 14
        '
        'TelefonTextBox
        '
        Me.TelefonTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TelefonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tabelle1BindingSource, "Telefon", True))
        Me.TelefonTextBox.Location = New System.Drawing.Point(82, 165)
        Me.TelefonTextBox.MaxLength = 50
        Me.TelefonTextBox.Name = "TelefonTextBox"
        Me.TelefonTextBox.Size = New System.Drawing.Size(271, 20)
        Me.TelefonTextBox.TabIndex = 16
        '
        'HandyTextBox
        '
        Me.HandyTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HandyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tabelle1BindingSource, "Handy", True))
        Me.HandyTextBox.Location = New System.Drawing.Point(82, 191)
        Me.HandyTextBox.MaxLength = 50
        Me.HandyTextBox.Name = "HandyTextBox"
        Me.HandyTextBox.Size = New System.Drawing.Size(271, 20)
        Me.HandyTextBox.TabIndex = 18
        '
        'BemerkungTextBox
        '
        Me.BemerkungTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BemerkungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tabelle1BindingSource, "Bemerkung", True))
        Me.BemerkungTextBox.Location = New System.Drawing.Point(82, 217)
        Me.BemerkungTextBox.MaxLength = 250
        Me.BemerkungTextBox.Multiline = True
        Me.BemerkungTextBox.Name = "BemerkungTextBox"
        Me.BemerkungTextBox.Size = New System.Drawing.Size(271, 112)
        Me.BemerkungTextBox.TabIndex = 20
        '
        'Suche_NameToolStrip
        '
        Me.Suche_NameToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.Suche_NameToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NameToolStripLabel, Me.NameToolStripTextBox, Me.Suche_NameToolStripButton, Me.ToolStripLabel1})
        Me.Suche_NameToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.Suche_NameToolStrip.Name = "Suche_NameToolStrip"
        Me.Suche_NameToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Suche_NameToolStrip.Size = New System.Drawing.Size(484, 25)
        Me.Suche_NameToolStrip.TabIndex = 21
        Me.Suche_NameToolStrip.Text = "Suche_NameToolStrip"
        '
        'NameToolStripLabel
        '
        Me.NameToolStripLabel.Name = "NameToolStripLabel"
        Me.NameToolStripLabel.Size = New System.Drawing.Size(42, 22)
        Me.NameToolStripLabel.Text = "Name:"
        '
        'NameToolStripTextBox
        '
        Me.NameToolStripTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.NameToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.NameToolStripTextBox.MaxLength = 20
        Me.NameToolStripTextBox.Name = "NameToolStripTextBox"
        Me.NameToolStripTextBox.Size = New System.Drawing.Size(271, 25)
        '
        'Suche_NameToolStripButton
        '
        Me.Suche_NameToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Suche_NameToolStripButton.Name = "Suche_NameToolStripButton"
        Me.Suche_NameToolStripButton.Size = New System.Drawing.Size(50, 22)
        Me.Suche_NameToolStripButton.Text = "&Suchen"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(27, 22)
        Me.ToolStripLabel1.Text = "&Alle"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(359, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 73)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "}"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(409, 86)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(66, 20)
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "Kopieren"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(359, 138)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(49, 20)
        Me.Button2.TabIndex = 24
        Me.Button2.Text = "Öffnen"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(414, 138)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(61, 20)
        Me.Button3.TabIndex = 25
        Me.Button3.Text = "Kopieren"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Tabelle1BindingSource
        '
        Me.Tabelle1BindingSource.DataMember = "Tabelle1"
        Me.Tabelle1BindingSource.DataSource = Me.DbKontakteDataSet
        '
        'DbKontakteDataSet
        '
        Me.DbKontakteDataSet.DataSetName = "dbKontakteDataSet"
        Me.DbKontakteDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tabelle1TableAdapter
        '
        Me.Tabelle1TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Tabelle1TableAdapter = Me.Tabelle1TableAdapter
        Me.TableAdapterManager.UpdateOrder = SDatebank_Kontakte.dbKontakteDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(484, 341)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Suche_NameToolStrip)
        Me.Controls.Add(NameLabel)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(StraßeLabel)
        Me.Controls.Add(Me.StraßeTextBox)
        Me.Controls.Add(NrLabel)
        Me.Controls.Add(Me.NrTextBox)
        Me.Controls.Add(PLZLabel)
        Me.Controls.Add(Me.PLZTextBox)
        Me.Controls.Add(OrtLabel)
        Me.Controls.Add(Me.OrtTextBox)
        Me.Controls.Add(EMailLabel)
        Me.Controls.Add(Me.EMailTextBox)
        Me.Controls.Add(TelefonLabel)
        Me.Controls.Add(Me.TelefonTextBox)
        Me.Controls.Add(HandyLabel)
        Me.Controls.Add(Me.HandyTextBox)
        Me.Controls.Add(BemerkungLabel)
        Me.Controls.Add(Me.BemerkungTextBox)
        Me.Controls.Add(Me.Tabelle1BindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(500, 380)
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SDatenbank-Kontakte v.1.03"
        CType(Me.Tabelle1BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tabelle1BindingNavigator.ResumeLayout(False)
        Me.Tabelle1BindingNavigator.PerformLayout()
        Me.Suche_NameToolStrip.ResumeLayout(False)
        Me.Suche_NameToolStrip.PerformLayout()
        CType(Me.Tabelle1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbKontakteDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DbKontakteDataSet As SDatebank_Kontakte.dbKontakteDataSet
    Friend WithEvents Tabelle1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tabelle1TableAdapter As SDatebank_Kontakte.dbKontakteDataSetTableAdapters.Tabelle1TableAdapter
    Friend WithEvents TableAdapterManager As SDatebank_Kontakte.dbKontakteDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Tabelle1BindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tabelle1BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StraßeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PLZTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EMailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HandyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BemerkungTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Suche_NameToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents NameToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents NameToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Suche_NameToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel

End Class
