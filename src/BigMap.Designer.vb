<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class BigMap
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GMap1 = New GMap.NET.WindowsForms.GMapControl()
        Me.Label1 = New Label()
        Me.Label2 = New Label()
        Me.Label6 = New Label()
        Me.Label8 = New Label()
        Me.Label9 = New Label()
        Me.Label10 = New Label()
        Me.Label12 = New Label()
        Me.Label33 = New Label()
        Me.Label71 = New Label()
        Me.Label155 = New Label()
        Me.Label217 = New Label()
        Me.Label220 = New Label()
        Me.Label221 = New Label()
        Me.Label222 = New Label()
        Me.StatusStrip1 = New StatusStrip()
        Me.ToolStripStatusLabel1 = New ToolStripStatusLabel()
        Me.Button1 = New Button()
        Me.Button2 = New Button()
        Me.Button3 = New Button()
        Me.Button4 = New Button()
        Me.Button6 = New Button()
        Me.Fadenkreuz_h = New Label()
        Me.Fadenkreuz_v = New Label()
        Me.ToolTip1 = New ToolTip(Me.components)
        Me.ToolStrip1 = New ToolStrip()
        Me.ToolStripDropDownButton1 = New ToolStripDropDownButton()
        Me.ToolStripDropDownButton2 = New ToolStripDropDownButton()
        Me.KarteNeuAufbauenToolStripMenuItem = New ToolStripMenuItem()
        Me.DatenToolStripMenuItem = New ToolStripMenuItem()
        Me.TransparentStandartToolStripMenuItem = New ToolStripMenuItem()
        Me.SolidToolStripMenuItem1 = New ToolStripMenuItem()
        Me.FarbeToolStripMenuItem = New ToolStripMenuItem()
        Me.VordergrundfarbeToolStripMenuItem = New ToolStripMenuItem()
        Me.SchwarzToolStripMenuItem = New ToolStripMenuItem()
        Me.WeissToolStripMenuItem = New ToolStripMenuItem()
        Me.BeigeToolStripMenuItem = New ToolStripMenuItem()
        Me.GrauToolStripMenuItem1 = New ToolStripMenuItem()
        Me.BlauToolStripMenuItem1 = New ToolStripMenuItem()
        Me.GelbToolStripMenuItem1 = New ToolStripMenuItem()
        Me.GruenToolStripMenuItem = New ToolStripMenuItem()
        Me.Controls.Add(Me.GMap1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label155)
        Me.Controls.Add(Me.Label217)
        Me.Controls.Add(Me.Label220)
        Me.Controls.Add(Me.Label221)
        Me.Controls.Add(Me.Label222)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Fadenkreuz_h)
        Me.Controls.Add(Me.Fadenkreuz_v)
        Me.Controls.Add(Me.ToolStrip1)
    End Sub

    Friend WithEvents GMap1 As GMap.NET.WindowsForms.GMapControl
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label71 As Label
    Friend WithEvents Label155 As Label
    Friend WithEvents Label217 As Label
    Friend WithEvents Label220 As Label
    Friend WithEvents Label221 As Label
    Friend WithEvents Label222 As Label
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Fadenkreuz_h As Label
    Friend WithEvents Fadenkreuz_v As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripDropDownButton1 As ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton2 As ToolStripDropDownButton
    Friend WithEvents KarteNeuAufbauenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DatenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TransparentStandartToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SolidToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents FarbeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VordergrundfarbeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SchwarzToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WeissToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BeigeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GrauToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents BlauToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents GelbToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents GruenToolStripMenuItem As ToolStripMenuItem
End Class
