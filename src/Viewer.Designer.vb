<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Viewer
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.EvvedexDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EvvedexBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlbeTorDataSet = New AlbeTor.AlbeTorDataSet()
        Me.EvvedexTableAdapter = New AlbeTor.AlbeTorDataSetTableAdapters.EvvedexTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.FlugkennungTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.AnzahlDSTextBox = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.FlugDatumTextBox = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.FlugUhrzeitTextBox = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.FlugDauerTextBox = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.MaxHoeheTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MaxSatsTextBox = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.MaxSpeedTextBox = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ProblTempEvvedexTextBox = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.FlugOrtTextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.AEStatusTextBox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.AENrTextBox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.AufstiegsgrundTextBox = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.WetterTextBox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.KopterSNrTextBox = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.BesonderheitTextBox = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ProblemeTextBox = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.BemerkungTextBox = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.BildPfadNameTextBox = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.LogPfadTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LogdateiTextBox = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.EvvedexDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EvvedexBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlbeTorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripTextBox1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(984, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(48, 22)
        Me.ToolStripLabel1.Text = "Suche : "
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.Color.Khaki
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(300, 25)
        Me.ToolStripTextBox1.Text = "Hier bitte Suchtext eingeben!"
        '
        'EvvedexDataGridView
        '
        Me.EvvedexDataGridView.AllowUserToAddRows = False
        Me.EvvedexDataGridView.AllowUserToDeleteRows = False
        Me.EvvedexDataGridView.AutoGenerateColumns = False
        Me.EvvedexDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EvvedexDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.EvvedexDataGridView.DataSource = Me.EvvedexBindingSource
        Me.EvvedexDataGridView.Location = New System.Drawing.Point(12, 34)
        Me.EvvedexDataGridView.MultiSelect = False
        Me.EvvedexDataGridView.Name = "EvvedexDataGridView"
        Me.EvvedexDataGridView.ReadOnly = True
        Me.EvvedexDataGridView.RowHeadersVisible = False
        Me.EvvedexDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.EvvedexDataGridView.Size = New System.Drawing.Size(460, 230)
        Me.EvvedexDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Flugkennung"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Flugkennung"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 120
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "FlugDatum"
        Me.DataGridViewTextBoxColumn2.HeaderText = "FlugDatum"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 75
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "FlugUhrzeit"
        Me.DataGridViewTextBoxColumn3.HeaderText = "FlugUhrzeit"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 70
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "FlugOrt"
        Me.DataGridViewTextBoxColumn4.HeaderText = "FlugOrt"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 110
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "FlugDauer"
        Me.DataGridViewTextBoxColumn5.HeaderText = "FlugDauer"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 62
        '
        'EvvedexBindingSource
        '
        Me.EvvedexBindingSource.DataMember = "Evvedex"
        Me.EvvedexBindingSource.DataSource = Me.AlbeTorDataSet
        '
        'AlbeTorDataSet
        '
        Me.AlbeTorDataSet.DataSetName = "AlbeTorDataSet"
        Me.AlbeTorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 270)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Datensätze : "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(92, 270)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "0"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(12, 294)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(460, 370)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(484, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 20)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "*Flugkennung :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FlugkennungTextBox
        '
        Me.FlugkennungTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.FlugkennungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EvvedexBindingSource, "Flugkennung", True))
        Me.FlugkennungTextBox.Location = New System.Drawing.Point(648, 34)
        Me.FlugkennungTextBox.Name = "FlugkennungTextBox"
        Me.FlugkennungTextBox.ReadOnly = True
        Me.FlugkennungTextBox.Size = New System.Drawing.Size(324, 20)
        Me.FlugkennungTextBox.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(484, 57)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(160, 20)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "*Anzahl DS :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AnzahlDSTextBox
        '
        Me.AnzahlDSTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.AnzahlDSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EvvedexBindingSource, "AnzahlDS", True))
        Me.AnzahlDSTextBox.Location = New System.Drawing.Point(648, 57)
        Me.AnzahlDSTextBox.Name = "AnzahlDSTextBox"
        Me.AnzahlDSTextBox.ReadOnly = True
        Me.AnzahlDSTextBox.Size = New System.Drawing.Size(324, 20)
        Me.AnzahlDSTextBox.TabIndex = 8
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(484, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(160, 20)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "*Flugdatum :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FlugDatumTextBox
        '
        Me.FlugDatumTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.FlugDatumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EvvedexBindingSource, "FlugDatum", True))
        Me.FlugDatumTextBox.Location = New System.Drawing.Point(648, 80)
        Me.FlugDatumTextBox.Name = "FlugDatumTextBox"
        Me.FlugDatumTextBox.ReadOnly = True
        Me.FlugDatumTextBox.Size = New System.Drawing.Size(324, 20)
        Me.FlugDatumTextBox.TabIndex = 10
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(484, 103)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(160, 20)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "*Flugzeitpunkt :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FlugUhrzeitTextBox
        '
        Me.FlugUhrzeitTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.FlugUhrzeitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EvvedexBindingSource, "FlugUhrzeit", True))
        Me.FlugUhrzeitTextBox.Location = New System.Drawing.Point(648, 103)
        Me.FlugUhrzeitTextBox.Name = "FlugUhrzeitTextBox"
        Me.FlugUhrzeitTextBox.ReadOnly = True
        Me.FlugUhrzeitTextBox.Size = New System.Drawing.Size(324, 20)
        Me.FlugUhrzeitTextBox.TabIndex = 12
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(484, 126)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(160, 20)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "*Flugdauer :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FlugDauerTextBox
        '
        Me.FlugDauerTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.FlugDauerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EvvedexBindingSource, "FlugDauer", True))
        Me.FlugDauerTextBox.Location = New System.Drawing.Point(648, 126)
        Me.FlugDauerTextBox.Name = "FlugDauerTextBox"
        Me.FlugDauerTextBox.ReadOnly = True
        Me.FlugDauerTextBox.Size = New System.Drawing.Size(324, 20)
        Me.FlugDauerTextBox.TabIndex = 14
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(484, 149)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(160, 20)
        Me.Label24.TabIndex = 15
        Me.Label24.Text = "*max. Höhe :"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MaxHoeheTextBox
        '
        Me.MaxHoeheTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.MaxHoeheTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EvvedexBindingSource, "maxHoehe", True))
        Me.MaxHoeheTextBox.Location = New System.Drawing.Point(648, 149)
        Me.MaxHoeheTextBox.Name = "MaxHoeheTextBox"
        Me.MaxHoeheTextBox.ReadOnly = True
        Me.MaxHoeheTextBox.Size = New System.Drawing.Size(324, 20)
        Me.MaxHoeheTextBox.TabIndex = 16
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(484, 172)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 20)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "*max. SATs :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MaxSatsTextBox
        '
        Me.MaxSatsTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.MaxSatsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EvvedexBindingSource, "maxSats", True))
        Me.MaxSatsTextBox.Location = New System.Drawing.Point(648, 172)
        Me.MaxSatsTextBox.Name = "MaxSatsTextBox"
        Me.MaxSatsTextBox.ReadOnly = True
        Me.MaxSatsTextBox.Size = New System.Drawing.Size(324, 20)
        Me.MaxSatsTextBox.TabIndex = 18
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(484, 195)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(160, 20)
        Me.Label25.TabIndex = 19
        Me.Label25.Text = "*max. Speed :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MaxSpeedTextBox
        '
        Me.MaxSpeedTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.MaxSpeedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EvvedexBindingSource, "maxSpeed", True))
        Me.MaxSpeedTextBox.Location = New System.Drawing.Point(648, 195)
        Me.MaxSpeedTextBox.Name = "MaxSpeedTextBox"
        Me.MaxSpeedTextBox.ReadOnly = True
        Me.MaxSpeedTextBox.Size = New System.Drawing.Size(324, 20)
        Me.MaxSpeedTextBox.TabIndex = 20
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(484, 218)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(160, 20)
        Me.Label26.TabIndex = 21
        Me.Label26.Text = "*Temperaturproblem :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProblTempEvvedexTextBox
        '
        Me.ProblTempEvvedexTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.ProblTempEvvedexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EvvedexBindingSource, "problTempEvvedex", True))
        Me.ProblTempEvvedexTextBox.Location = New System.Drawing.Point(648, 218)
        Me.ProblTempEvvedexTextBox.Name = "ProblTempEvvedexTextBox"
        Me.ProblTempEvvedexTextBox.ReadOnly = True
        Me.ProblTempEvvedexTextBox.Size = New System.Drawing.Size(324, 20)
        Me.ProblTempEvvedexTextBox.TabIndex = 22
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(484, 241)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(160, 20)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Flug Ort :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FlugOrtTextBox
        '
        Me.FlugOrtTextBox.BackColor = System.Drawing.Color.Khaki
        Me.FlugOrtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EvvedexBindingSource, "FlugOrt", True))
        Me.FlugOrtTextBox.Location = New System.Drawing.Point(648, 241)
        Me.FlugOrtTextBox.Name = "FlugOrtTextBox"
        Me.FlugOrtTextBox.Size = New System.Drawing.Size(324, 20)
        Me.FlugOrtTextBox.TabIndex = 24
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(484, 264)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(160, 20)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "AE Status :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AEStatusTextBox
        '
        Me.AEStatusTextBox.BackColor = System.Drawing.Color.Khaki
        Me.AEStatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EvvedexBindingSource, "AEStatus", True))
        Me.AEStatusTextBox.Location = New System.Drawing.Point(648, 264)
        Me.AEStatusTextBox.Name = "AEStatusTextBox"
        Me.AEStatusTextBox.Size = New System.Drawing.Size(324, 20)
        Me.AEStatusTextBox.TabIndex = 26
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(484, 287)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(160, 20)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "AE Nr :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AENrTextBox
        '
        Me.AENrTextBox.BackColor = System.Drawing.Color.Khaki
        Me.AENrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EvvedexBindingSource, "AENr", True))
        Me.AENrTextBox.Location = New System.Drawing.Point(648, 287)
        Me.AENrTextBox.Name = "AENrTextBox"
        Me.AENrTextBox.Size = New System.Drawing.Size(324, 20)
        Me.AENrTextBox.TabIndex = 28
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(484, 310)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(160, 20)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "Aufstiegsgrund :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AufstiegsgrundTextBox
        '
        Me.AufstiegsgrundTextBox.BackColor = System.Drawing.Color.Khaki
        Me.AufstiegsgrundTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EvvedexBindingSource, "Aufstiegsgrund", True))
        Me.AufstiegsgrundTextBox.Location = New System.Drawing.Point(648, 310)
        Me.AufstiegsgrundTextBox.Name = "AufstiegsgrundTextBox"
        Me.AufstiegsgrundTextBox.Size = New System.Drawing.Size(324, 20)
        Me.AufstiegsgrundTextBox.TabIndex = 30
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(484, 333)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(160, 20)
        Me.Label12.TabIndex = 31
        Me.Label12.Text = "Wetter :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'WetterTextBox
        '
        Me.WetterTextBox.BackColor = System.Drawing.Color.Khaki
        Me.WetterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EvvedexBindingSource, "Wetter", True))
        Me.WetterTextBox.Location = New System.Drawing.Point(648, 333)
        Me.WetterTextBox.Name = "WetterTextBox"
        Me.WetterTextBox.Size = New System.Drawing.Size(324, 20)
        Me.WetterTextBox.TabIndex = 32
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(484, 356)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(160, 20)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Kopter SNr :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KopterSNrTextBox
        '
        Me.KopterSNrTextBox.BackColor = System.Drawing.Color.Khaki
        Me.KopterSNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EvvedexBindingSource, "KopterSNr", True))
        Me.KopterSNrTextBox.Location = New System.Drawing.Point(648, 356)
        Me.KopterSNrTextBox.Name = "KopterSNrTextBox"
        Me.KopterSNrTextBox.Size = New System.Drawing.Size(324, 20)
        Me.KopterSNrTextBox.TabIndex = 34
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(484, 379)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(160, 20)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "Besonderheit :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BesonderheitTextBox
        '
        Me.BesonderheitTextBox.BackColor = System.Drawing.Color.Khaki
        Me.BesonderheitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EvvedexBindingSource, "Besonderheit", True))
        Me.BesonderheitTextBox.Location = New System.Drawing.Point(648, 379)
        Me.BesonderheitTextBox.Name = "BesonderheitTextBox"
        Me.BesonderheitTextBox.Size = New System.Drawing.Size(324, 20)
        Me.BesonderheitTextBox.TabIndex = 36
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(484, 402)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(160, 20)
        Me.Label20.TabIndex = 37
        Me.Label20.Text = "Probleme/Handlung :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProblemeTextBox
        '
        Me.ProblemeTextBox.BackColor = System.Drawing.Color.Khaki
        Me.ProblemeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EvvedexBindingSource, "Probleme", True))
        Me.ProblemeTextBox.Location = New System.Drawing.Point(648, 402)
        Me.ProblemeTextBox.Name = "ProblemeTextBox"
        Me.ProblemeTextBox.Size = New System.Drawing.Size(324, 20)
        Me.ProblemeTextBox.TabIndex = 38
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(484, 425)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(160, 20)
        Me.Label21.TabIndex = 39
        Me.Label21.Text = "Bemerkung :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BemerkungTextBox
        '
        Me.BemerkungTextBox.BackColor = System.Drawing.Color.Khaki
        Me.BemerkungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EvvedexBindingSource, "Bemerkung", True))
        Me.BemerkungTextBox.Location = New System.Drawing.Point(648, 425)
        Me.BemerkungTextBox.Name = "BemerkungTextBox"
        Me.BemerkungTextBox.Size = New System.Drawing.Size(324, 20)
        Me.BemerkungTextBox.TabIndex = 40
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(484, 448)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(160, 20)
        Me.Label22.TabIndex = 41
        Me.Label22.Text = "MAPs Bildpfad :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BildPfadNameTextBox
        '
        Me.BildPfadNameTextBox.BackColor = System.Drawing.Color.Khaki
        Me.BildPfadNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EvvedexBindingSource, "BildPfadName", True))
        Me.BildPfadNameTextBox.Location = New System.Drawing.Point(648, 448)
        Me.BildPfadNameTextBox.Name = "BildPfadNameTextBox"
        Me.BildPfadNameTextBox.Size = New System.Drawing.Size(250, 20)
        Me.BildPfadNameTextBox.TabIndex = 42
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(904, 447)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(68, 22)
        Me.Button3.TabIndex = 43
        Me.Button3.Text = "Zeige"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(484, 471)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(160, 20)
        Me.Label23.TabIndex = 44
        Me.Label23.Text = "Logpfad :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LogPfadTextBox
        '
        Me.LogPfadTextBox.BackColor = System.Drawing.Color.Khaki
        Me.LogPfadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EvvedexBindingSource, "LogPfad", True))
        Me.LogPfadTextBox.Location = New System.Drawing.Point(648, 471)
        Me.LogPfadTextBox.Name = "LogPfadTextBox"
        Me.LogPfadTextBox.Size = New System.Drawing.Size(324, 20)
        Me.LogPfadTextBox.TabIndex = 45
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Sienna
        Me.Label4.Location = New System.Drawing.Point(484, 498)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(180, 13)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "* Diese Felder sind nicht editierbar"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(484, 521)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(210, 13)
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "Quelle : Evvedex Viewer Datenbankeintrag"
        '
        'LogdateiTextBox
        '
        Me.LogdateiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EvvedexBindingSource, "Logdatei", True))
        Me.LogdateiTextBox.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogdateiTextBox.Location = New System.Drawing.Point(484, 540)
        Me.LogdateiTextBox.Multiline = True
        Me.LogdateiTextBox.Name = "LogdateiTextBox"
        Me.LogdateiTextBox.ReadOnly = True
        Me.LogdateiTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.LogdateiTextBox.Size = New System.Drawing.Size(488, 124)
        Me.LogdateiTextBox.TabIndex = 48
        Me.LogdateiTextBox.WordWrap = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(484, 672)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(120, 26)
        Me.Button4.TabIndex = 49
        Me.Button4.Text = "Speichern (csv)"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(610, 672)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(170, 26)
        Me.Button6.TabIndex = 50
        Me.Button6.Text = "In Evvedex Viewer laden"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(852, 672)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(120, 26)
        Me.Button5.TabIndex = 51
        Me.Button5.Text = "Schließen"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label5.Location = New System.Drawing.Point(12, 680)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 11)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "Alle Rechte vorbehalten"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "csv"
        '
        'Viewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 708)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.LogdateiTextBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.LogPfadTextBox)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.BildPfadNameTextBox)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.BemerkungTextBox)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.ProblemeTextBox)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.BesonderheitTextBox)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.KopterSNrTextBox)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.WetterTextBox)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.AufstiegsgrundTextBox)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.AENrTextBox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.AEStatusTextBox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.FlugOrtTextBox)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.ProblTempEvvedexTextBox)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.MaxSpeedTextBox)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.MaxSatsTextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.MaxHoeheTextBox)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.FlugDauerTextBox)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.FlugUhrzeitTextBox)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.FlugDatumTextBox)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.AnzahlDSTextBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.FlugkennungTextBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.EvvedexDataGridView)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Viewer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Evvedex Datenbank Viewer"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.EvvedexDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EvvedexBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlbeTorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents EvvedexDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EvvedexBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AlbeTorDataSet As AlbeTor.AlbeTorDataSet
    Friend WithEvents EvvedexTableAdapter As AlbeTor.AlbeTorDataSetTableAdapters.EvvedexTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents FlugkennungTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents AnzahlDSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents FlugDatumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents FlugUhrzeitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents FlugDauerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents MaxHoeheTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MaxSatsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents MaxSpeedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ProblTempEvvedexTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents FlugOrtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents AEStatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents AENrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents AufstiegsgrundTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents WetterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents KopterSNrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents BesonderheitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ProblemeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents BemerkungTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents BildPfadNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents LogPfadTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LogdateiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
