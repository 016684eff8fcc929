<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Viewer
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolStrip1 = New ToolStrip()
        Me.ToolStripLabel1 = New ToolStripLabel()
        Me.ToolStripTextBox1 = New ToolStripTextBox()
        Me.EvvedexDataGridView = New DataGridView()
        Me.LogdateiTextBox = New TextBox()
        Me.Label1 = New Label()
        Me.Label2 = New Label()
        Me.Label4 = New Label()
        Me.Label5 = New Label()
        Me.Label6 = New Label()
        Me.Label7 = New Label()
        Me.Label8 = New Label()
        Me.Label9 = New Label()
        Me.Label10 = New Label()
        Me.Label11 = New Label()
        Me.Label12 = New Label()
        Me.Label13 = New Label()
        Me.Label14 = New Label()
        Me.Label16 = New Label()
        Me.Label17 = New Label()
        Me.Label18 = New Label()
        Me.Label19 = New Label()
        Me.Label20 = New Label()
        Me.Label21 = New Label()
        Me.Label22 = New Label()
        Me.Label23 = New Label()
        Me.Label24 = New Label()
        Me.Label25 = New Label()
        Me.Label26 = New Label()
        Me.Button3 = New Button()
        Me.Button4 = New Button()
        Me.Button5 = New Button()
        Me.Button6 = New Button()
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.EvvedexDataGridView)
        Me.Controls.Add(Me.LogdateiTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
    End Sub

    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents ToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents EvvedexDataGridView As DataGridView
    Friend WithEvents LogdateiTextBox As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
End Class
