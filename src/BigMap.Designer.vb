<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class BigMap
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
        Me.GMap1 = New GMap.NET.WindowsForms.GMapControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Fadenkreuz_h = New System.Windows.Forms.Label()
        Me.Fadenkreuz_v = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.KarteNeuAufbauenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TransparentStandartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SolidToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.FarbeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VordergrundfarbeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchwarzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WeissToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeigeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GrauToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlauToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GelbToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GruenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchwarzToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WeissToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeigeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GrauToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlauToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GelbToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GruenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.GMap1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GMap1
        '
        Me.GMap1.Controls.Add(Me.Fadenkreuz_h)
        Me.GMap1.Controls.Add(Me.Fadenkreuz_v)
        Me.GMap1.Controls.Add(Me.Panel1)
        Me.GMap1.Controls.Add(Me.Label1)
        Me.GMap1.Controls.Add(Me.Button1)
        Me.GMap1.Controls.Add(Me.Button2)
        Me.GMap1.Controls.Add(Me.Button3)
        Me.GMap1.Controls.Add(Me.Button4)
        Me.GMap1.Controls.Add(Me.Button6)
        Me.GMap1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GMap1.Location = New System.Drawing.Point(0, 25)
        Me.GMap1.MapType = GMap.NET.MapType.BingHybrid
        Me.GMap1.Name = "GMap1"
        Me.GMap1.Size = New System.Drawing.Size(884, 564)
        Me.GMap1.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label221)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label222)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label220)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label217)
        Me.Panel1.Controls.Add(Me.Label71)
        Me.Panel1.Controls.Add(Me.Label155)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(220, 282)
        Me.Panel1.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Latitude"
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(6, 20)
        Me.Label221.Name = "Label221"
        Me.Label221.TabIndex = 4
        Me.Label221.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(110, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Longitude"
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(110, 20)
        Me.Label222.Name = "Label222"
        Me.Label222.TabIndex = 6
        Me.Label222.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Satelitten"
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(6, 62)
        Me.Label220.Name = "Label220"
        Me.Label220.TabIndex = 8
        Me.Label220.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 90)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Flughöhe über Grund"
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.Location = New System.Drawing.Point(6, 104)
        Me.Label217.Name = "Label217"
        Me.Label217.TabIndex = 10
        Me.Label217.Text = "0"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(6, 132)
        Me.Label71.Name = "Label71"
        Me.Label71.TabIndex = 11
        Me.Label71.Text = "Geschwindigkeit"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(6, 146)
        Me.Label155.Name = "Label155"
        Me.Label155.TabIndex = 12
        Me.Label155.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 174)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Flugzeit"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 188)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "00:00:00"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Red
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(6, 218)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 15
        Me.Label33.Text = " wenig Satelliten "
        Me.Label33.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Orange
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(6, 238)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 16
        Me.Label2.Text = " Aufstieg über Limit "
        Me.Label2.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Red
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(6, 258)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 17
        Me.Label12.Text = " Core Temp. über Limit "
        Me.Label12.Visible = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(700, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Zeitlupe"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(700, 26)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(30, 26)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = ">"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Enabled = False
        Me.Button2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(732, 26)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(30, 26)
        Me.Button2.TabIndex = 20
        Me.Button2.Text = "||"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Enabled = False
        Me.Button3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(764, 26)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(30, 26)
        Me.Button3.TabIndex = 21
        Me.Button3.Text = "[ ]"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(804, 26)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 26)
        Me.Button4.TabIndex = 22
        Me.Button4.Text = "Auto"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.SystemColors.Control
        Me.Button6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(846, 26)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(30, 26)
        Me.Button6.TabIndex = 23
        Me.Button6.Text = "+"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Fadenkreuz_h
        '
        Me.Fadenkreuz_h.BackColor = System.Drawing.Color.Red
        Me.Fadenkreuz_h.Location = New System.Drawing.Point(0, 282)
        Me.Fadenkreuz_h.Name = "Fadenkreuz_h"
        Me.Fadenkreuz_h.Size = New System.Drawing.Size(884, 1)
        Me.Fadenkreuz_h.TabIndex = 24
        Me.Fadenkreuz_h.Visible = False
        '
        'Fadenkreuz_v
        '
        Me.Fadenkreuz_v.BackColor = System.Drawing.Color.Red
        Me.Fadenkreuz_v.Location = New System.Drawing.Point(442, 0)
        Me.Fadenkreuz_v.Name = "Fadenkreuz_v"
        Me.Fadenkreuz_v.Size = New System.Drawing.Size(1, 564)
        Me.Fadenkreuz_v.TabIndex = 25
        Me.Fadenkreuz_v.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton1, Me.ToolStripDropDownButton2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(884, 25)
        Me.ToolStrip1.TabIndex = 26
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KarteNeuAufbauenToolStripMenuItem})
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(57, 22)
        Me.ToolStripDropDownButton1.Text = "Karten"
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DatenToolStripMenuItem, Me.ToolStripSeparator1, Me.TransparentStandartToolStripMenuItem, Me.SolidToolStripMenuItem1, Me.ToolStripSeparator2, Me.FarbeToolStripMenuItem, Me.VordergrundfarbeToolStripMenuItem})
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Size = New System.Drawing.Size(60, 22)
        Me.ToolStripDropDownButton2.Text = "Ansicht"
        '
        'KarteNeuAufbauenToolStripMenuItem
        '
        Me.KarteNeuAufbauenToolStripMenuItem.Name = "KarteNeuAufbauenToolStripMenuItem"
        Me.KarteNeuAufbauenToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.KarteNeuAufbauenToolStripMenuItem.Text = "Karte neu aufbauen"
        '
        'DatenToolStripMenuItem
        '
        Me.DatenToolStripMenuItem.Checked = True
        Me.DatenToolStripMenuItem.CheckOnClick = True
        Me.DatenToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DatenToolStripMenuItem.Name = "DatenToolStripMenuItem"
        Me.DatenToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.DatenToolStripMenuItem.Text = "Daten"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(187, 6)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(187, 6)
        '
        'TransparentStandartToolStripMenuItem
        '
        Me.TransparentStandartToolStripMenuItem.Checked = True
        Me.TransparentStandartToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TransparentStandartToolStripMenuItem.Name = "TransparentStandartToolStripMenuItem"
        Me.TransparentStandartToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.TransparentStandartToolStripMenuItem.Text = "Transparent (Standart)"
        '
        'SolidToolStripMenuItem1
        '
        Me.SolidToolStripMenuItem1.Name = "SolidToolStripMenuItem1"
        Me.SolidToolStripMenuItem1.Size = New System.Drawing.Size(190, 22)
        Me.SolidToolStripMenuItem1.Text = "Solid"
        '
        'FarbeToolStripMenuItem
        '
        Me.FarbeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SchwarzToolStripMenuItem, Me.WeissToolStripMenuItem, Me.BeigeToolStripMenuItem, Me.GrauToolStripMenuItem1, Me.BlauToolStripMenuItem1, Me.GelbToolStripMenuItem1, Me.GruenToolStripMenuItem})
        Me.FarbeToolStripMenuItem.Name = "FarbeToolStripMenuItem"
        Me.FarbeToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.FarbeToolStripMenuItem.Text = "Hintergrundfarbe"
        '
        'VordergrundfarbeToolStripMenuItem
        '
        Me.VordergrundfarbeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SchwarzToolStripMenuItem1, Me.WeissToolStripMenuItem1, Me.BeigeToolStripMenuItem1, Me.GrauToolStripMenuItem, Me.BlauToolStripMenuItem, Me.GelbToolStripMenuItem, Me.GruenToolStripMenuItem1})
        Me.VordergrundfarbeToolStripMenuItem.Name = "VordergrundfarbeToolStripMenuItem"
        Me.VordergrundfarbeToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.VordergrundfarbeToolStripMenuItem.Text = "Vordergrundfarbe"
        '
        'SchwarzToolStripMenuItem
        '
        Me.SchwarzToolStripMenuItem.Name = "SchwarzToolStripMenuItem"
        Me.SchwarzToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.SchwarzToolStripMenuItem.Text = "Schwarz"
        '
        'WeissToolStripMenuItem
        '
        Me.WeissToolStripMenuItem.Name = "WeissToolStripMenuItem"
        Me.WeissToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.WeissToolStripMenuItem.Text = "Weiss"
        '
        'BeigeToolStripMenuItem
        '
        Me.BeigeToolStripMenuItem.Name = "BeigeToolStripMenuItem"
        Me.BeigeToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.BeigeToolStripMenuItem.Text = "Beige"
        '
        'GrauToolStripMenuItem1
        '
        Me.GrauToolStripMenuItem1.Name = "GrauToolStripMenuItem1"
        Me.GrauToolStripMenuItem1.Size = New System.Drawing.Size(120, 22)
        Me.GrauToolStripMenuItem1.Text = "Grau"
        '
        'BlauToolStripMenuItem1
        '
        Me.BlauToolStripMenuItem1.Name = "BlauToolStripMenuItem1"
        Me.BlauToolStripMenuItem1.Size = New System.Drawing.Size(120, 22)
        Me.BlauToolStripMenuItem1.Text = "Blau"
        '
        'GelbToolStripMenuItem1
        '
        Me.GelbToolStripMenuItem1.Name = "GelbToolStripMenuItem1"
        Me.GelbToolStripMenuItem1.Size = New System.Drawing.Size(120, 22)
        Me.GelbToolStripMenuItem1.Text = "Gelb"
        '
        'GruenToolStripMenuItem
        '
        Me.GruenToolStripMenuItem.Name = "GruenToolStripMenuItem"
        Me.GruenToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.GruenToolStripMenuItem.Text = "Grün"
        '
        'SchwarzToolStripMenuItem1
        '
        Me.SchwarzToolStripMenuItem1.Name = "SchwarzToolStripMenuItem1"
        Me.SchwarzToolStripMenuItem1.Size = New System.Drawing.Size(120, 22)
        Me.SchwarzToolStripMenuItem1.Text = "Schwarz"
        '
        'WeissToolStripMenuItem1
        '
        Me.WeissToolStripMenuItem1.Name = "WeissToolStripMenuItem1"
        Me.WeissToolStripMenuItem1.Size = New System.Drawing.Size(120, 22)
        Me.WeissToolStripMenuItem1.Text = "Weiss"
        '
        'BeigeToolStripMenuItem1
        '
        Me.BeigeToolStripMenuItem1.Name = "BeigeToolStripMenuItem1"
        Me.BeigeToolStripMenuItem1.Size = New System.Drawing.Size(120, 22)
        Me.BeigeToolStripMenuItem1.Text = "Beige"
        '
        'GrauToolStripMenuItem
        '
        Me.GrauToolStripMenuItem.Name = "GrauToolStripMenuItem"
        Me.GrauToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.GrauToolStripMenuItem.Text = "Grau"
        '
        'BlauToolStripMenuItem
        '
        Me.BlauToolStripMenuItem.Name = "BlauToolStripMenuItem"
        Me.BlauToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.BlauToolStripMenuItem.Text = "Blau"
        '
        'GelbToolStripMenuItem
        '
        Me.GelbToolStripMenuItem.Name = "GelbToolStripMenuItem"
        Me.GelbToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.GelbToolStripMenuItem.Text = "Gelb"
        '
        'GruenToolStripMenuItem1
        '
        Me.GruenToolStripMenuItem1.Name = "GruenToolStripMenuItem1"
        Me.GruenToolStripMenuItem1.Size = New System.Drawing.Size(120, 22)
        Me.GruenToolStripMenuItem1.Text = "Grün"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 589)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(884, 22)
        Me.StatusStrip1.TabIndex = 27
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.Sienna
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(24, 17)
        Me.ToolStripStatusLabel1.Text = "0/0"
        '
        'BigMap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 611)
        Me.Controls.Add(Me.GMap1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "BigMap"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Flugkarte"
        Me.GMap1.ResumeLayout(False)
        Me.GMap1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GMap1 As GMap.NET.WindowsForms.GMapControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Fadenkreuz_h As System.Windows.Forms.Label
    Friend WithEvents Fadenkreuz_v As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents KarteNeuAufbauenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TransparentStandartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SolidToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FarbeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VordergrundfarbeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchwarzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WeissToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeigeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrauToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlauToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GelbToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GruenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchwarzToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WeissToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeigeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrauToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlauToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GelbToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GruenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
End Class
