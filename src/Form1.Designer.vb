Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents HScrollBar5 As HScrollBar
    Friend WithEvents Button285 As Button
    Friend WithEvents Button284 As Button
    Friend WithEvents Button292 As Button
    Friend WithEvents Button265 As Button
    Friend WithEvents Button62 As Button
    Friend WithEvents Button61 As Button
    Friend WithEvents Button60 As Button
    Friend WithEvents Button59 As Button
    Friend WithEvents Button58 As Button
    Friend WithEvents Button57 As Button
    Friend WithEvents Button56 As Button
    Friend WithEvents Button55 As Button
    Friend WithEvents Button54 As Button
    Friend WithEvents Button53 As Button
    Friend WithEvents Button52 As Button
    Friend WithEvents Button51 As Button
    Friend WithEvents Button50 As Button
    Friend WithEvents Button49 As Button
    Friend WithEvents Button48 As Button
    Friend WithEvents Button47 As Button
    Friend WithEvents Button46 As Button
    Friend WithEvents Button45 As Button
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents Button43 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Button42 As Button
    Friend WithEvents Button41 As Button
    Friend WithEvents Button40 As Button
    Friend WithEvents Button39 As Button
    Friend WithEvents Button38 As Button
    Friend WithEvents Button37 As Button
    Friend WithEvents Button36 As Button
    Friend WithEvents Button35 As Button
    Friend WithEvents Button34 As Button
    Friend WithEvents Button33 As Button
    Friend WithEvents Button32 As Button
    Friend WithEvents Button31 As Button
    Friend WithEvents Button30 As Button
    Friend WithEvents Button29 As Button
    Friend WithEvents Button28 As Button
    Friend WithEvents Button27 As Button
    Friend WithEvents Button26 As Button
    Friend WithEvents Button25 As Button
    Friend WithEvents Button24 As Button
    Friend WithEvents Button23 As Button
    Friend WithEvents Button22 As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents Button19 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents DriveListBox1 As Microsoft.VisualBasic.Compatibility.VB6.DriveListBox
    Friend WithEvents Button1 As Button
    Friend WithEvents HScrollBar1 As HScrollBar
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage13 As TabPage
    Friend WithEvents Button300 As Button
    Friend WithEvents Button267 As Button
    Friend WithEvents Button266 As Button
    Friend WithEvents Button258 As Button
    Friend WithEvents Button257 As Button
    Friend WithEvents Button256 As Button
    Friend WithEvents Button207 As Button
    Friend WithEvents Button206 As Button
    Friend WithEvents CheckBox14 As CheckBox
    Friend WithEvents CheckBox13 As CheckBox
    Friend WithEvents CheckBox12 As CheckBox
    Friend WithEvents CheckBox11 As CheckBox
    Friend WithEvents Button189 As Button
    Friend WithEvents Button188 As Button
    Friend WithEvents Button187 As Button
    Friend WithEvents Button184 As Button
    Friend WithEvents Button183 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents HScrollBar7 As HScrollBar
    Friend WithEvents Button182 As Button
    Friend WithEvents Button181 As Button
    Friend WithEvents Button180 As Button
    Friend WithEvents Button179 As Button
    Friend WithEvents Button178 As Button
    Friend WithEvents Button176 As Button
    Friend WithEvents Button175 As Button
    Friend WithEvents Button174 As Button
    Friend WithEvents TabPage57 As TabPage
    Friend WithEvents Button298 As Button
    Friend WithEvents Button297 As Button
    Friend WithEvents Button255 As Button
    Friend WithEvents Button224 As Button
    Friend WithEvents Button233 As Button
    Friend WithEvents Button232 As Button
    Friend WithEvents Button231 As Button
    Friend WithEvents Button230 As Button
    Friend WithEvents Button229 As Button
    Friend WithEvents Button228 As Button
    Friend WithEvents Button223 As Button
    Friend WithEvents Button222 As Button
    Friend WithEvents TabPage58 As TabPage
    Friend WithEvents Button293 As Button
    Friend WithEvents CheckBox24 As CheckBox
    Friend WithEvents Label12 As Label
    Friend WithEvents CheckBox23 As CheckBox
    Friend WithEvents Button241 As Button
    Friend WithEvents Button240 As Button

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        SetPasteToolStripMenuItem3(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetDictionaryToolStripMenuItem(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetToolStripMenuItem169(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetRichTextBox49(Me, New System.Windows.Forms.RichTextBox())
        SetContextMenuStrip25(Me, New System.Windows.Forms.ContextMenuStrip(CType(GetComponents(Me), System.ComponentModel.IContainer)))
        SetToolStripMenuItem158(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetToolStripMenuItem159(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetToolStripMenuItem160(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetToolStripMenuItem161(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetToolStripMenuItem162(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetToolStripMenuItem163(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetToolStripMenuItem164(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetToolStripMenuItem165(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetToolStripMenuItem166(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetToolStripMenuItem167(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetToolStripMenuItem168(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetRichTextBox51(Me, New System.Windows.Forms.RichTextBox())
        SetTimer3(Me, New System.Windows.Forms.Timer(CType(GetComponents(Me), System.ComponentModel.IContainer)))
        SetContextMenuStrip20(Me, New System.Windows.Forms.ContextMenuStrip(CType(GetComponents(Me), System.ComponentModel.IContainer)))
        SetToolStripMenuItem146(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetToolStripMenuItem147(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetToolStripMenuItem148(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetToolStripMenuItem149(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetToolStripMenuItem150(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetToolStripMenuItem151(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetTimer4(Me, New System.Windows.Forms.Timer(CType(GetComponents(Me), System.ComponentModel.IContainer)))
        SetTimer5(Me, New System.Windows.Forms.Timer(CType(GetComponents(Me), System.ComponentModel.IContainer)))
        SetToolTip1(Me, New System.Windows.Forms.ToolTip(CType(GetComponents(Me), System.ComponentModel.IContainer)))
        SetButton9(Me, New System.Windows.Forms.Button())
        SetComboBox6(Me, New System.Windows.Forms.ComboBox())
        SetButton296(Me, New System.Windows.Forms.Button())
        SetButton295(Me, New System.Windows.Forms.Button())
        SetButton294(Me, New System.Windows.Forms.Button())
        SetButton291(Me, New System.Windows.Forms.Button())
        SetButton75(Me, New System.Windows.Forms.Button())
        SetButton211(Me, New System.Windows.Forms.Button())
        SetButton210(Me, New System.Windows.Forms.Button())
        SetButton77(Me, New System.Windows.Forms.Button())
        SetButton171(Me, New System.Windows.Forms.Button())
        SetButton11(Me, New System.Windows.Forms.Button())
        SetButton10(Me, New System.Windows.Forms.Button())
        SetButton245(Me, New System.Windows.Forms.Button())
        SetButton63(Me, New System.Windows.Forms.Button())
        SetButton221(Me, New System.Windows.Forms.Button())
        SetButton7(Me, New System.Windows.Forms.Button())
        SetButton6(Me, New System.Windows.Forms.Button())
        SetButton279(Me, New System.Windows.Forms.Button())
        SetButton2(Me, New System.Windows.Forms.Button())
        SetButton3(Me, New System.Windows.Forms.Button())
        SetButton5(Me, New System.Windows.Forms.Button())
        SetButton4(Me, New System.Windows.Forms.Button())
        SetTimer1(Me, New System.Windows.Forms.Timer(CType(GetComponents(Me), System.ComponentModel.IContainer)))
        SetContextMenuStrip26(Me, New System.Windows.Forms.ContextMenuStrip(CType(GetComponents(Me), System.ComponentModel.IContainer)))
        SetBb61ToolStripMenuItem(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetBb222ToolStripMenuItem(Me, New System.Windows.Forms.ToolStripMenuItem())
        Set单词筛选ToolStripMenuItem(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetMextwordToolStripMenuItem(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetNewlearnToolStripMenuItem(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetSelectredToolStripMenuItem(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetLookupToolStripMenuItem1(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetTestmakeToolStripMenuItem(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetRolessetToolStripMenuItem(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetWebbigToolStripMenuItem(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetTrackingToolStripMenuItem(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetPrevtestmakeToolStripMenuItem(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetMaketestToolStripMenuItem(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetTosentenceToolStripMenuItem(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetComtosentenceToolStripMenuItem(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetNetwordsToolStripMenuItem(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetNetwordsfind1ToolStripMenuItem(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetNetwordsfind2ToolStripMenuItem(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetFinddictToolStripMenuItem(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetShaishutodictToolStripMenuItem(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetNetwordsonlineToolStripMenuItem(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetStopToolStripMenuItem1(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetCptofindnetwordToolStripMenuItem(Me, New System.Windows.Forms.ToolStripMenuItem())
        SetPageSetupDialog1(Me, New System.Windows.Forms.PageSetupDialog())
        SetPrintPreviewDialog1(Me, New System.Windows.Forms.PrintPreviewDialog())
        SetPrintDialog1(Me, New System.Windows.Forms.PrintDialog())
        SetRichTextBox53(Me, New System.Windows.Forms.RichTextBox())
        SetLabel11(Me, New System.Windows.Forms.Label())
        SetOpenFileDialog33(Me, New System.Windows.Forms.OpenFileDialog())
        SetSaveFileDialog44(Me, New System.Windows.Forms.SaveFileDialog())
        SetTimer7(Me, New System.Windows.Forms.Timer(CType(GetComponents(Me), System.ComponentModel.IContainer)))
        SetTimer8(Me, New System.Windows.Forms.Timer(CType(GetComponents(Me), System.ComponentModel.IContainer)))
        SetTimer9(Me, New System.Windows.Forms.Timer(CType(GetComponents(Me), System.ComponentModel.IContainer)))
        SetTimer10(Me, New System.Windows.Forms.Timer(CType(GetComponents(Me), System.ComponentModel.IContainer)))
        SetSplitContainer28(Me, New System.Windows.Forms.SplitContainer())
        SuspendControlLayout(Me)
        BeginComponentInit(Me.SplitContainer28)
        '
        'PasteToolStripMenuItem3
        '
        Me.PasteToolStripMenuItem3.Text = "Paste"
        '
        'DictionaryToolStripMenuItem
        '
        Me.DictionaryToolStripMenuItem.Text = "Dictionary"
        '
        'ToolStripMenuItem169
        '
        Me.ToolStripMenuItem169.Text = "ToolStripMenuItem169"
        '
        'RichTextBox49
        '
        Me.RichTextBox49.ContextMenuStrip = Me.ContextMenuStrip25
        Me.RichTextBox49.Dock = System.Windows.Forms.DockStyle.Top
        '
        'ContextMenuStrip25
        '
        Me.ContextMenuStrip25.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem158, Me.ToolStripMenuItem159, Me.ToolStripMenuItem160, Me.ToolStripMenuItem161, Me.ToolStripMenuItem162, Me.ToolStripMenuItem163, Me.ToolStripMenuItem164, Me.ToolStripMenuItem165, Me.ToolStripMenuItem166, Me.ToolStripMenuItem167, Me.ToolStripMenuItem168})
        '
        'ToolStripMenuItem158
        '
        Me.ToolStripMenuItem158.Text = "ToolStripMenuItem158"
        '
        'ToolStripMenuItem159
        '
        Me.ToolStripMenuItem159.Text = "ToolStripMenuItem159"
        '
        'ToolStripMenuItem160
        '
        Me.ToolStripMenuItem160.Text = "ToolStripMenuItem160"
        '
        'ToolStripMenuItem161
        '
        Me.ToolStripMenuItem161.Text = "ToolStripMenuItem161"
        '
        'ToolStripMenuItem162
        '
        Me.ToolStripMenuItem162.Text = "ToolStripMenuItem162"
        '
        'ToolStripMenuItem163
        '
        Me.ToolStripMenuItem163.Text = "ToolStripMenuItem163"
        '
        'ToolStripMenuItem164
        '
        Me.ToolStripMenuItem164.Text = "ToolStripMenuItem164"
        '
        'ToolStripMenuItem165
        '
        Me.ToolStripMenuItem165.Text = "ToolStripMenuItem165"
        '
        'ToolStripMenuItem166
        '
        Me.ToolStripMenuItem166.Text = "ToolStripMenuItem166"
        '
        'ToolStripMenuItem167
        '
        Me.ToolStripMenuItem167.Text = "ToolStripMenuItem167"
        '
        'ToolStripMenuItem168
        '
        Me.ToolStripMenuItem168.Text = "ToolStripMenuItem168"
        '
        'RichTextBox51
        '
        Me.RichTextBox51.ContextMenuStrip = Me.ContextMenuStrip26
        Me.RichTextBox51.Dock = System.Windows.Forms.DockStyle.Top
        '
        'ContextMenuStrip20
        '
        Me.ContextMenuStrip20.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem146, Me.ToolStripMenuItem147, Me.ToolStripMenuItem148, Me.ToolStripMenuItem149, Me.ToolStripMenuItem150, Me.ToolStripMenuItem151})
        '
        'ToolStripMenuItem146
        '
        Me.ToolStripMenuItem146.Text = "ToolStripMenuItem146"
        '
        'ToolStripMenuItem147
        '
        Me.ToolStripMenuItem147.Text = "ToolStripMenuItem147"
        '
        'ToolStripMenuItem148
        '
        Me.ToolStripMenuItem148.Text = "ToolStripMenuItem148"
        '
        'ToolStripMenuItem149
        '
        Me.ToolStripMenuItem149.Text = "ToolStripMenuItem149"
        '
        'ToolStripMenuItem150
        '
        Me.ToolStripMenuItem150.Text = "ToolStripMenuItem150"
        '
        'ToolStripMenuItem151
        '
        Me.ToolStripMenuItem151.Text = "ToolStripMenuItem151"
        '
        'Button9
        '
        Me.Button9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button9.Text = "Button9"
        '
        'ComboBox6
        '
        Me.ComboBox6.Dock = System.Windows.Forms.DockStyle.Top
        '
        'Button296
        '
        Me.Button296.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button296.Text = "Button296"
        '
        'Button295
        '
        Me.Button295.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button295.Text = "Button295"
        '
        'Button294
        '
        Me.Button294.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button294.Text = "Button294"
        '
        'Button291
        '
        Me.Button291.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button291.Text = "Button291"
        '
        'Button75
        '
        Me.Button75.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button75.Text = "Button75"
        '
        'Button211
        '
        Me.Button211.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button211.Text = "Button211"
        '
        'Button210
        '
        Me.Button210.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button210.Text = "Button210"
        '
        'Button77
        '
        Me.Button77.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button77.Text = "Button77"
        '
        'Button171
        '
        Me.Button171.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button171.Text = "Button171"
        '
        'Button11
        '
        Me.Button11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button11.Text = "Button11"
        '
        'Button10
        '
        Me.Button10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button10.Text = "Button10"
        '
        'Button245
        '
        Me.Button245.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button245.Text = "Button245"
        '
        'Button63
        '
        Me.Button63.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button63.Text = "Button63"
        '
        'Button221
        '
        Me.Button221.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button221.Text = "Button221"
        '
        'Button7
        '
        Me.Button7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button7.Text = "Button7"
        '
        'Button6
        '
        Me.Button6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button6.Text = "Button6"
        '
        'Button279
        '
        Me.Button279.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button279.Text = "Button279"
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button2.Text = "Button2"
        '
        'Button3
        '
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button3.Text = "Button3"
        '
        'Button5
        '
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button5.Text = "Button5"
        '
        'Button4
        '
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button4.Text = "Button4"
        '
        'ContextMenuStrip26
        '
        Me.ContextMenuStrip26.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PasteToolStripMenuItem3, Me.DictionaryToolStripMenuItem, Me.ToolStripMenuItem169, Me.Bb61ToolStripMenuItem, Me.Bb222ToolStripMenuItem, Me.单词筛选ToolStripMenuItem, Me.MextwordToolStripMenuItem, Me.NewlearnToolStripMenuItem, Me.SelectredToolStripMenuItem, Me.LookupToolStripMenuItem1, Me.TestmakeToolStripMenuItem, Me.RolessetToolStripMenuItem, Me.WebbigToolStripMenuItem, Me.TrackingToolStripMenuItem, Me.PrevtestmakeToolStripMenuItem, Me.MaketestToolStripMenuItem, Me.TosentenceToolStripMenuItem, Me.ComtosentenceToolStripMenuItem, Me.NetwordsToolStripMenuItem, Me.Networdsfind1ToolStripMenuItem, Me.Networdsfind2ToolStripMenuItem, Me.FinddictToolStripMenuItem, Me.ShaishutodictToolStripMenuItem, Me.NetwordsonlineToolStripMenuItem, Me.StopToolStripMenuItem1, Me.CptofindnetwordToolStripMenuItem})
        '
        'Bb61ToolStripMenuItem
        '
        Me.Bb61ToolStripMenuItem.Text = "Bb61"
        '
        'Bb222ToolStripMenuItem
        '
        Me.Bb222ToolStripMenuItem.Text = "Bb222"
        '
        '单词筛选ToolStripMenuItem
        '
        Me.单词筛选ToolStripMenuItem.Text = "单词筛选"
        '
        'MextwordToolStripMenuItem
        '
        Me.MextwordToolStripMenuItem.Text = "Mextword"
        '
        'NewlearnToolStripMenuItem
        '
        Me.NewlearnToolStripMenuItem.Text = "Newlearn"
        '
        'SelectredToolStripMenuItem
        '
        Me.SelectredToolStripMenuItem.Text = "Selectred"
        '
        'LookupToolStripMenuItem1
        '
        Me.LookupToolStripMenuItem1.Text = "Lookup"
        '
        'TestmakeToolStripMenuItem
        '
        Me.TestmakeToolStripMenuItem.Text = "Testmake"
        '
        'RolessetToolStripMenuItem
        '
        Me.RolessetToolStripMenuItem.Text = "Rolesset"
        '
        'WebbigToolStripMenuItem
        '
        Me.WebbigToolStripMenuItem.Text = "Webbig"
        '
        'TrackingToolStripMenuItem
        '
        Me.TrackingToolStripMenuItem.Text = "Tracking"
        '
        'PrevtestmakeToolStripMenuItem
        '
        Me.PrevtestmakeToolStripMenuItem.Text = "Prevtestmake"
        '
        'MaketestToolStripMenuItem
        '
        Me.MaketestToolStripMenuItem.Text = "Maketest"
        '
        'TosentenceToolStripMenuItem
        '
        Me.TosentenceToolStripMenuItem.Text = "Tosentence"
        '
        'ComtosentenceToolStripMenuItem
        '
        Me.ComtosentenceToolStripMenuItem.Text = "Comtosentence"
        '
        'NetwordsToolStripMenuItem
        '
        Me.NetwordsToolStripMenuItem.Text = "Networds"
        '
        'Networdsfind1ToolStripMenuItem
        '
        Me.Networdsfind1ToolStripMenuItem.Text = "Networdsfind1"
        '
        'Networdsfind2ToolStripMenuItem
        '
        Me.Networdsfind2ToolStripMenuItem.Text = "Networdsfind2"
        '
        'FinddictToolStripMenuItem
        '
        Me.FinddictToolStripMenuItem.Text = "Finddict"
        '
        'ShaishutodictToolStripMenuItem
        '
        Me.ShaishutodictToolStripMenuItem.Text = "Shaishutodict"
        '
        'NetwordsonlineToolStripMenuItem
        '
        Me.NetwordsonlineToolStripMenuItem.Text = "Networdsonline"
        '
        'StopToolStripMenuItem1
        '
        Me.StopToolStripMenuItem1.Text = "Stop"
        '
        'CptofindnetwordToolStripMenuItem
        '
        Me.CptofindnetwordToolStripMenuItem.Text = "Cptofindnetword"
        '
        'RichTextBox53
        '
        Me.RichTextBox53.ContextMenuStrip = Me.ContextMenuStrip20
        Me.RichTextBox53.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label11.Text = "Label11"
        '
        'SplitContainer28
        '
        Me.SplitContainer28.Dock = System.Windows.Forms.DockStyle.Fill
        CType(GetFirstPanel(Me.SplitContainer28), System.Windows.Forms.Control).Controls.AddRange(New System.Windows.Forms.Control() {Me.RichTextBox53, Me.RichTextBox51, Me.RichTextBox49})
        CType(GetSecondPanel(Me.SplitContainer28), System.Windows.Forms.Control).Controls.AddRange(New System.Windows.Forms.Control() {Me.Button4, Me.Button5, Me.Button3, Me.Button2, Me.Button279, Me.Button6, Me.Button7, Me.Button221, Me.Button63, Me.Button245, Me.Button10, Me.Button11, Me.Button171, Me.Button77, Me.Button210, Me.Button211, Me.Button75, Me.Button291, Me.Button294, Me.Button295, Me.Button296, Me.Button9, Me.ComboBox6, Me.Label11})
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.SplitContainer28)
        Me.Text = "Form1"
        CType(Me.SplitContainer28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
