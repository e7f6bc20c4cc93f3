<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SlaveConfigMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PointnameMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ClrText_btn As System.Windows.Forms.Button
    ' One small bordered panel a measuring point; InitialValue and SAVE show and place them.
    Friend Panel1, Panel2, Panel3, Panel4, Panel5, Panel6, Panel7, Panel8, Panel9, Panel10 As New System.Windows.Forms.Panel
    Friend Panel11, Panel12, Panel13, Panel14, Panel15, Panel16, Panel17, Panel18, Panel19, Panel20 As New System.Windows.Forms.Panel
    Friend Panel21, Panel22, Panel23, Panel24, Panel25, Panel26, Panel27, Panel28, Panel29, Panel30 As New System.Windows.Forms.Panel
    Friend Panel31, Panel32, Panel33, Panel34, Panel35, Panel36, Panel37, Panel38, Panel39, Panel40 As New System.Windows.Forms.Panel
    Friend Panel41, Panel42, Panel43, Panel44, Panel45, Panel46, Panel47, Panel48, Panel49, Panel50 As New System.Windows.Forms.Panel
    Friend Panel51, Panel52, Panel53, Panel54, Panel55, Panel56, Panel57, Panel58, Panel59, Panel60 As New System.Windows.Forms.Panel
    Friend Panel61, Panel62, Panel63, Panel64, Panel65, Panel66, Panel67, Panel68, Panel69, Panel70 As New System.Windows.Forms.Panel
    Friend Panel71, Panel72, Panel73, Panel74, Panel75, Panel76, Panel77, Panel78, Panel79, Panel80 As New System.Windows.Forms.Panel
    Friend PanelP81, Panel82, Panel83, Panel84, Panel85, Panel86, Panel87, Panel88, Panel89, Panel90 As New System.Windows.Forms.Panel
    Friend Panel91, Panel92, Panel93, Panel94, Panel95, Panel96, Panel97, Panel98, Panel99, Panel100 As New System.Windows.Forms.Panel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SlaveConfigMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.PointnameMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ClrText_btn = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SlaveConfigMenu, Me.PointnameMenu})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(434, 24)
        '
        'SlaveConfigMenu
        '
        Me.SlaveConfigMenu.Name = "SlaveConfigMenu"
        Me.SlaveConfigMenu.Text = "Slave config"
        '
        'PointnameMenu
        '
        Me.PointnameMenu.Name = "PointnameMenu"
        Me.PointnameMenu.Text = "Point name"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() { _
            Me.Panel1, Me.Panel2, Me.Panel3, Me.Panel4, Me.Panel5, Me.Panel6, Me.Panel7, Me.Panel8, Me.Panel9, Me.Panel10, _
            Me.Panel11, Me.Panel12, Me.Panel13, Me.Panel14, Me.Panel15, Me.Panel16, Me.Panel17, Me.Panel18, Me.Panel19, Me.Panel20, _
            Me.Panel21, Me.Panel22, Me.Panel23, Me.Panel24, Me.Panel25, Me.Panel26, Me.Panel27, Me.Panel28, Me.Panel29, Me.Panel30, _
            Me.Panel31, Me.Panel32, Me.Panel33, Me.Panel34, Me.Panel35, Me.Panel36, Me.Panel37, Me.Panel38, Me.Panel39, Me.Panel40, _
            Me.Panel41, Me.Panel42, Me.Panel43, Me.Panel44, Me.Panel45, Me.Panel46, Me.Panel47, Me.Panel48, Me.Panel49, Me.Panel50, _
            Me.Panel51, Me.Panel52, Me.Panel53, Me.Panel54, Me.Panel55, Me.Panel56, Me.Panel57, Me.Panel58, Me.Panel59, Me.Panel60, _
            Me.Panel61, Me.Panel62, Me.Panel63, Me.Panel64, Me.Panel65, Me.Panel66, Me.Panel67, Me.Panel68, Me.Panel69, Me.Panel70, _
            Me.Panel71, Me.Panel72, Me.Panel73, Me.Panel74, Me.Panel75, Me.Panel76, Me.Panel77, Me.Panel78, Me.Panel79, Me.Panel80, _
            Me.PanelP81, Me.Panel82, Me.Panel83, Me.Panel84, Me.Panel85, Me.Panel86, Me.Panel87, Me.Panel88, Me.Panel89, Me.Panel90, _
            Me.Panel91, Me.Panel92, Me.Panel93, Me.Panel94, Me.Panel95, Me.Panel96, Me.Panel97, Me.Panel98, Me.Panel99, Me.Panel100})
        For Each panel As System.Windows.Forms.Panel In Me.GroupBox1.Controls
            panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            panel.Size = New System.Drawing.Size(45, 45)
        Next
        Me.GroupBox1.Location = New System.Drawing.Point(20, 110)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(420, 520)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(40, 640)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(360, 120)
        '
        'ClrText_btn
        '
        Me.ClrText_btn.Location = New System.Drawing.Point(40, 770)
        Me.ClrText_btn.Name = "ClrText_btn"
        Me.ClrText_btn.Size = New System.Drawing.Size(75, 23)
        Me.ClrText_btn.Text = "Clear"
        '
        'frmMain
        '
        Me.ClientSize = New System.Drawing.Size(484, 811)
        Me.Controls.Add(Me.ClrText_btn)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.Text = "RenroRo"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
