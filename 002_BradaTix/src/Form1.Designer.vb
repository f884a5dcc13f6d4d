<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container
        Dim Language_CategoryLabel As System.Windows.Forms.Label
        Dim Code_type_CategoryLabel As System.Windows.Forms.Label
        Dim Code_Snippet_NameLabel As System.Windows.Forms.Label
        Dim Code_SnippetLabel As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim TimeLabel As System.Windows.Forms.Label
        Me.BradaTixDataSet = New BradaTix.BradaTixDataSet
        Me.MainCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainCodeTableAdapter = New BradaTix.BradaTixDataSetTableAdapters.MainCodeTableAdapter
        Me.MainCodeBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.MainCodeBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.CopyToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PasteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Language_CategoryComboBox = New System.Windows.Forms.ComboBox
        Me.Code_type_CategoryComboBox = New System.Windows.Forms.ComboBox
        Me.Code_Snippet_NameTextBox = New System.Windows.Forms.TextBox
        Me.Code_SnippetRichTextBox = New System.Windows.Forms.RichTextBox
        Me.NotesRichTextBox = New System.Windows.Forms.RichTextBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TimeLabel1 = New System.Windows.Forms.Label
        Language_CategoryLabel = New System.Windows.Forms.Label
        Code_type_CategoryLabel = New System.Windows.Forms.Label
        Code_Snippet_NameLabel = New System.Windows.Forms.Label
        Code_SnippetLabel = New System.Windows.Forms.Label
        NotesLabel = New System.Windows.Forms.Label
        TimeLabel = New System.Windows.Forms.Label
        CType(Me.BradaTixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainCodeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainCodeBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Language_CategoryLabel
        '
        Language_CategoryLabel.AutoSize = True
        Language_CategoryLabel.Location = New System.Drawing.Point(10, 43)
        Language_CategoryLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Language_CategoryLabel.Name = "Language_CategoryLabel"
        Language_CategoryLabel.Size = New System.Drawing.Size(123, 16)
        Language_CategoryLabel.TabIndex = 1
        Language_CategoryLabel.Text = "Language Category:"
        '
        'Code_type_CategoryLabel
        '
        Code_type_CategoryLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Code_type_CategoryLabel.AutoSize = True
        Code_type_CategoryLabel.Location = New System.Drawing.Point(488, 43)
        Code_type_CategoryLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Code_type_CategoryLabel.Name = "Code_type_CategoryLabel"
        Code_type_CategoryLabel.Size = New System.Drawing.Size(125, 16)
        Code_type_CategoryLabel.TabIndex = 3
        Code_type_CategoryLabel.Text = "Code type Category:"
        '
        'Code_Snippet_NameLabel
        '
        Code_Snippet_NameLabel.AutoSize = True
        Code_Snippet_NameLabel.Location = New System.Drawing.Point(10, 92)
        Code_Snippet_NameLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Code_Snippet_NameLabel.Name = "Code_Snippet_NameLabel"
        Code_Snippet_NameLabel.Size = New System.Drawing.Size(126, 16)
        Code_Snippet_NameLabel.TabIndex = 5
        Code_Snippet_NameLabel.Text = "Code Snippet Name:"
        '
        'Code_SnippetLabel
        '
        Code_SnippetLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Code_SnippetLabel.AutoSize = True
        Code_SnippetLabel.Location = New System.Drawing.Point(488, 196)
        Code_SnippetLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Code_SnippetLabel.Name = "Code_SnippetLabel"
        Code_SnippetLabel.Size = New System.Drawing.Size(133, 16)
        Code_SnippetLabel.TabIndex = 7
        Code_SnippetLabel.Text = "Source Code Snippet:"
        '
        'NotesLabel
        '
        NotesLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        NotesLabel.AutoSize = True
        NotesLabel.Location = New System.Drawing.Point(10, 388)
        NotesLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.Size = New System.Drawing.Size(45, 16)
        NotesLabel.TabIndex = 9
        NotesLabel.Text = "Notes:"
        '
        'TimeLabel
        '
        TimeLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TimeLabel.AutoSize = True
        TimeLabel.Location = New System.Drawing.Point(371, 147)
        TimeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        TimeLabel.Name = "TimeLabel"
        TimeLabel.Size = New System.Drawing.Size(42, 16)
        TimeLabel.TabIndex = 13
        TimeLabel.Text = "Time:"
        '
        'BradaTixDataSet
        '
        Me.BradaTixDataSet.DataSetName = "BradaTixDataSet"
        Me.BradaTixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MainCodeBindingSource
        '
        Me.MainCodeBindingSource.DataMember = "MainCode"
        Me.MainCodeBindingSource.DataSource = Me.BradaTixDataSet
        '
        'MainCodeTableAdapter
        '
        Me.MainCodeTableAdapter.ClearBeforeFill = True
        '
        'MainCodeBindingNavigator
        '
        Me.MainCodeBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.MainCodeBindingNavigator.BindingSource = Me.MainCodeBindingSource
        Me.MainCodeBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MainCodeBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.MainCodeBindingNavigator.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainCodeBindingNavigator.ImageScalingSize = New System.Drawing.Size(28, 28)
        Me.MainCodeBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.MainCodeBindingNavigatorSaveItem, Me.ToolStripSeparator2, Me.PrintToolStripButton, Me.toolStripSeparator, Me.CutToolStripButton, Me.CopyToolStripButton, Me.PasteToolStripButton, Me.toolStripSeparator1, Me.HelpToolStripButton})
        Me.MainCodeBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.MainCodeBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MainCodeBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MainCodeBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MainCodeBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MainCodeBindingNavigator.Name = "MainCodeBindingNavigator"
        Me.MainCodeBindingNavigator.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.MainCodeBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MainCodeBindingNavigator.Size = New System.Drawing.Size(1032, 39)
        Me.MainCodeBindingNavigator.TabIndex = 0
        Me.MainCodeBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(42, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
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
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(57, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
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
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'MainCodeBindingNavigatorSaveItem
        '
        Me.MainCodeBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MainCodeBindingNavigatorSaveItem.Image = CType(resources.GetObject("MainCodeBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.MainCodeBindingNavigatorSaveItem.Name = "MainCodeBindingNavigatorSaveItem"
        Me.MainCodeBindingNavigatorSaveItem.Size = New System.Drawing.Size(36, 36)
        Me.MainCodeBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(36, 36)
        Me.PrintToolStripButton.Text = "&Print"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'CutToolStripButton
        '
        Me.CutToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CutToolStripButton.Image = CType(resources.GetObject("CutToolStripButton.Image"), System.Drawing.Image)
        Me.CutToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripButton.Name = "CutToolStripButton"
        Me.CutToolStripButton.Size = New System.Drawing.Size(36, 36)
        Me.CutToolStripButton.Text = "C&ut"
        '
        'CopyToolStripButton
        '
        Me.CopyToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CopyToolStripButton.Image = CType(resources.GetObject("CopyToolStripButton.Image"), System.Drawing.Image)
        Me.CopyToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripButton.Name = "CopyToolStripButton"
        Me.CopyToolStripButton.Size = New System.Drawing.Size(36, 36)
        Me.CopyToolStripButton.Text = "&Copy"
        '
        'PasteToolStripButton
        '
        Me.PasteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PasteToolStripButton.Image = CType(resources.GetObject("PasteToolStripButton.Image"), System.Drawing.Image)
        Me.PasteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripButton.Name = "PasteToolStripButton"
        Me.PasteToolStripButton.Size = New System.Drawing.Size(36, 36)
        Me.PasteToolStripButton.Text = "&Paste"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(36, 36)
        Me.HelpToolStripButton.Text = "He&lp"
        '
        'Language_CategoryComboBox
        '
        Me.Language_CategoryComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Language_CategoryComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainCodeBindingSource, "Language Category", True))
        Me.Language_CategoryComboBox.FormattingEnabled = True
        Me.Language_CategoryComboBox.Items.AddRange(New Object() {"Visual Basic .NET", "Visual Basic 6", "Visual Basic 5", "Visual Basic CE", "Visual C#", "Visual C++", "Visual J#", "Java", "SQL Server", "Oracle", "Access", "Foxpro", "DBase", "Dark Basic", "Pure Basic", "GWBasic", "AmigaBasic", "Other"})
        Me.Language_CategoryComboBox.Location = New System.Drawing.Point(14, 63)
        Me.Language_CategoryComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Language_CategoryComboBox.Name = "Language_CategoryComboBox"
        Me.Language_CategoryComboBox.Size = New System.Drawing.Size(471, 24)
        Me.Language_CategoryComboBox.TabIndex = 2
        '
        'Code_type_CategoryComboBox
        '
        Me.Code_type_CategoryComboBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Code_type_CategoryComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainCodeBindingSource, "Code type Category", True))
        Me.Code_type_CategoryComboBox.FormattingEnabled = True
        Me.Code_type_CategoryComboBox.Items.AddRange(New Object() {"Data Connections", "File Manipulation", "Encryption", "String Code", "Declarations", "API Code", "Graphics", "Form Code", "Special Effects", "Misc Code", "3rd Party Controls"})
        Me.Code_type_CategoryComboBox.Location = New System.Drawing.Point(492, 63)
        Me.Code_type_CategoryComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Code_type_CategoryComboBox.Name = "Code_type_CategoryComboBox"
        Me.Code_type_CategoryComboBox.Size = New System.Drawing.Size(523, 24)
        Me.Code_type_CategoryComboBox.TabIndex = 4
        '
        'Code_Snippet_NameTextBox
        '
        Me.Code_Snippet_NameTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Code_Snippet_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainCodeBindingSource, "Code Snippet Name", True))
        Me.Code_Snippet_NameTextBox.Location = New System.Drawing.Point(14, 112)
        Me.Code_Snippet_NameTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Code_Snippet_NameTextBox.Name = "Code_Snippet_NameTextBox"
        Me.Code_Snippet_NameTextBox.Size = New System.Drawing.Size(1001, 23)
        Me.Code_Snippet_NameTextBox.TabIndex = 6
        '
        'Code_SnippetRichTextBox
        '
        Me.Code_SnippetRichTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Code_SnippetRichTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainCodeBindingSource, "Code Snippet", True))
        Me.Code_SnippetRichTextBox.Location = New System.Drawing.Point(493, 220)
        Me.Code_SnippetRichTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Code_SnippetRichTextBox.Name = "Code_SnippetRichTextBox"
        Me.Code_SnippetRichTextBox.Size = New System.Drawing.Size(523, 492)
        Me.Code_SnippetRichTextBox.TabIndex = 8
        Me.Code_SnippetRichTextBox.Text = ""
        Me.Code_SnippetRichTextBox.WordWrap = False
        '
        'NotesRichTextBox
        '
        Me.NotesRichTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NotesRichTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainCodeBindingSource, "Notes", True))
        Me.NotesRichTextBox.Location = New System.Drawing.Point(14, 408)
        Me.NotesRichTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.NotesRichTextBox.Name = "NotesRichTextBox"
        Me.NotesRichTextBox.Size = New System.Drawing.Size(471, 304)
        Me.NotesRichTextBox.TabIndex = 10
        Me.NotesRichTextBox.Text = ""
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.DataSource = Me.MainCodeBindingSource
        Me.ListBox1.DisplayMember = "Code Snippet Name"
        Me.ListBox1.ForeColor = System.Drawing.Color.DarkBlue
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(14, 220)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(471, 164)
        ' A list box with a DataSource may not be sorted: it lists the rows in the binding source's order.
        Me.ListBox1.Sorted = False
        Me.ListBox1.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 198)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(132, 16)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Available Code Snips:"
        '
        'TimeLabel1
        '
        Me.TimeLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TimeLabel1.AutoSize = True
        Me.TimeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainCodeBindingSource, "Time", True))
        Me.TimeLabel1.Location = New System.Drawing.Point(432, 147)
        Me.TimeLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TimeLabel1.Name = "TimeLabel1"
        Me.TimeLabel1.Size = New System.Drawing.Size(0, 16)
        Me.TimeLabel1.TabIndex = 14
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1032, 721)
        Me.Controls.Add(TimeLabel)
        Me.Controls.Add(Me.TimeLabel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(NotesLabel)
        Me.Controls.Add(Me.NotesRichTextBox)
        Me.Controls.Add(Code_SnippetLabel)
        Me.Controls.Add(Me.Code_SnippetRichTextBox)
        Me.Controls.Add(Code_Snippet_NameLabel)
        Me.Controls.Add(Me.Code_Snippet_NameTextBox)
        Me.Controls.Add(Code_type_CategoryLabel)
        Me.Controls.Add(Me.Code_type_CategoryComboBox)
        Me.Controls.Add(Language_CategoryLabel)
        Me.Controls.Add(Me.Language_CategoryComboBox)
        Me.Controls.Add(Me.MainCodeBindingNavigator)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Alvovo Codebase"
        CType(Me.BradaTixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainCodeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainCodeBindingNavigator.ResumeLayout(False)
        Me.MainCodeBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BradaTixDataSet As BradaTix.BradaTixDataSet
    Friend WithEvents MainCodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainCodeTableAdapter As BradaTix.BradaTixDataSetTableAdapters.MainCodeTableAdapter
    Friend WithEvents MainCodeBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents MainCodeBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Language_CategoryComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Code_type_CategoryComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Code_Snippet_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Code_SnippetRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents NotesRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TimeLabel1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopyToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PasteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton

End Class
