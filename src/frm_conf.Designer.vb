<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_conf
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_conf))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mnu_CB3000E1 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_E1R2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_r2_16fxo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_r2_30fxo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_r2_16fxs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_r2_30fxs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_r2_16fxo_16fxs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_r2_4fxo_26fxs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_R2MFC5c = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_r2_mfc5c_16fxo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_r2_mfc5c_30fxo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_r2_mfc5c_16fxs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_r2_mfc5c_30fxs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_r2_mfc5c_16fxo_16fxs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_r2_mfc5c_4fxo_26fxs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_CB3000TDMoE = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_tdmoe_fxo_fxs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_tdmoe_fxo_fxs_32fxo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_tdmoe_fxo_fxs_64fxo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_tdmoe_fxo_fxs_32fxs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_tdmoe_fxo_fxs_64fxs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_tdmoe_fxo_fxs_16fxo_16fxs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_tdmoe_fxo_fxs_32fxo_32fxs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_tdmoe_fxo_fxs_e1 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_tdmoe_fxo_fxs_e1_32fxo_e1_r2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_tdmoe_fxo_fxs_e1_32fxs_e1_r2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_tdmoe_e1 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_envia_conf = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_retorna = New System.Windows.Forms.ToolStripMenuItem
        Me.txt_conf = New System.Windows.Forms.TextBox
        Me.mnu_tdmoe_fxo_fxs_e1_32fxo_e1_isdn = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_tdmoe_fxo_fxs_e1_32fxs_e1_isdn = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_tdmoe_e1_r2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_tdmoe_e1_isdn = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_CB3000E1, Me.mnu_CB3000TDMoE, Me.mnu_envia_conf, Me.mnu_retorna})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(534, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnu_CB3000E1
        '
        Me.mnu_CB3000E1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_E1R2, Me.mnu_R2MFC5c})
        Me.mnu_CB3000E1.Name = "mnu_CB3000E1"
        Me.mnu_CB3000E1.Size = New System.Drawing.Size(71, 20)
        Me.mnu_CB3000E1.Text = "CB3000 E1"
        '
        'mnu_E1R2
        '
        Me.mnu_E1R2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_r2_16fxo, Me.mnu_r2_30fxo, Me.mnu_r2_16fxs, Me.mnu_r2_30fxs, Me.mnu_r2_16fxo_16fxs, Me.mnu_r2_4fxo_26fxs})
        Me.mnu_E1R2.Name = "mnu_E1R2"
        Me.mnu_E1R2.Size = New System.Drawing.Size(152, 22)
        Me.mnu_E1R2.Text = "R2"
        '
        'mnu_r2_16fxo
        '
        Me.mnu_r2_16fxo.Name = "mnu_r2_16fxo"
        Me.mnu_r2_16fxo.Size = New System.Drawing.Size(157, 22)
        Me.mnu_r2_16fxo.Text = "16FXO"
        '
        'mnu_r2_30fxo
        '
        Me.mnu_r2_30fxo.Name = "mnu_r2_30fxo"
        Me.mnu_r2_30fxo.Size = New System.Drawing.Size(157, 22)
        Me.mnu_r2_30fxo.Text = "30FXO"
        '
        'mnu_r2_16fxs
        '
        Me.mnu_r2_16fxs.Name = "mnu_r2_16fxs"
        Me.mnu_r2_16fxs.Size = New System.Drawing.Size(157, 22)
        Me.mnu_r2_16fxs.Text = "16FXS"
        '
        'mnu_r2_30fxs
        '
        Me.mnu_r2_30fxs.Name = "mnu_r2_30fxs"
        Me.mnu_r2_30fxs.Size = New System.Drawing.Size(157, 22)
        Me.mnu_r2_30fxs.Text = "30FXS"
        '
        'mnu_r2_16fxo_16fxs
        '
        Me.mnu_r2_16fxo_16fxs.Name = "mnu_r2_16fxo_16fxs"
        Me.mnu_r2_16fxo_16fxs.Size = New System.Drawing.Size(157, 22)
        Me.mnu_r2_16fxo_16fxs.Text = "16FXO / 16FXS"
        '
        'mnu_r2_4fxo_26fxs
        '
        Me.mnu_r2_4fxo_26fxs.Name = "mnu_r2_4fxo_26fxs"
        Me.mnu_r2_4fxo_26fxs.Size = New System.Drawing.Size(157, 22)
        Me.mnu_r2_4fxo_26fxs.Text = "4FXO / 26FXS"
        '
        'mnu_R2MFC5c
        '
        Me.mnu_R2MFC5c.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_r2_mfc5c_16fxo, Me.mnu_r2_mfc5c_30fxo, Me.mnu_r2_mfc5c_16fxs, Me.mnu_r2_mfc5c_30fxs, Me.mnu_r2_mfc5c_16fxo_16fxs, Me.mnu_r2_mfc5c_4fxo_26fxs})
        Me.mnu_R2MFC5c.Name = "mnu_R2MFC5c"
        Me.mnu_R2MFC5c.Size = New System.Drawing.Size(152, 22)
        Me.mnu_R2MFC5c.Text = "R2 MFC5c"
        '
        'mnu_r2_mfc5c_16fxo
        '
        Me.mnu_r2_mfc5c_16fxo.Name = "mnu_r2_mfc5c_16fxo"
        Me.mnu_r2_mfc5c_16fxo.Size = New System.Drawing.Size(157, 22)
        Me.mnu_r2_mfc5c_16fxo.Text = "16FXO"
        '
        'mnu_r2_mfc5c_30fxo
        '
        Me.mnu_r2_mfc5c_30fxo.Name = "mnu_r2_mfc5c_30fxo"
        Me.mnu_r2_mfc5c_30fxo.Size = New System.Drawing.Size(157, 22)
        Me.mnu_r2_mfc5c_30fxo.Text = "30FXO"
        '
        'mnu_r2_mfc5c_16fxs
        '
        Me.mnu_r2_mfc5c_16fxs.Name = "mnu_r2_mfc5c_16fxs"
        Me.mnu_r2_mfc5c_16fxs.Size = New System.Drawing.Size(157, 22)
        Me.mnu_r2_mfc5c_16fxs.Text = "16FXS"
        '
        'mnu_r2_mfc5c_30fxs
        '
        Me.mnu_r2_mfc5c_30fxs.Name = "mnu_r2_mfc5c_30fxs"
        Me.mnu_r2_mfc5c_30fxs.Size = New System.Drawing.Size(157, 22)
        Me.mnu_r2_mfc5c_30fxs.Text = "30FXS"
        '
        'mnu_r2_mfc5c_16fxo_16fxs
        '
        Me.mnu_r2_mfc5c_16fxo_16fxs.Name = "mnu_r2_mfc5c_16fxo_16fxs"
        Me.mnu_r2_mfc5c_16fxo_16fxs.Size = New System.Drawing.Size(157, 22)
        Me.mnu_r2_mfc5c_16fxo_16fxs.Text = "16FXO / 16FXS"
        '
        'mnu_r2_mfc5c_4fxo_26fxs
        '
        Me.mnu_r2_mfc5c_4fxo_26fxs.Name = "mnu_r2_mfc5c_4fxo_26fxs"
        Me.mnu_r2_mfc5c_4fxo_26fxs.Size = New System.Drawing.Size(157, 22)
        Me.mnu_r2_mfc5c_4fxo_26fxs.Text = "4FXO / 26FXS"
        '
        'mnu_CB3000TDMoE
        '
        Me.mnu_CB3000TDMoE.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_tdmoe_fxo_fxs, Me.mnu_tdmoe_fxo_fxs_e1, Me.mnu_tdmoe_e1})
        Me.mnu_CB3000TDMoE.Name = "mnu_CB3000TDMoE"
        Me.mnu_CB3000TDMoE.Size = New System.Drawing.Size(92, 20)
        Me.mnu_CB3000TDMoE.Text = "CB3000 TDMoE"
        '
        'mnu_tdmoe_fxo_fxs
        '
        Me.mnu_tdmoe_fxo_fxs.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_tdmoe_fxo_fxs_32fxo, Me.mnu_tdmoe_fxo_fxs_64fxo, Me.mnu_tdmoe_fxo_fxs_32fxs, Me.mnu_tdmoe_fxo_fxs_64fxs, Me.mnu_tdmoe_fxo_fxs_16fxo_16fxs, Me.mnu_tdmoe_fxo_fxs_32fxo_32fxs})
        Me.mnu_tdmoe_fxo_fxs.Name = "mnu_tdmoe_fxo_fxs"
        Me.mnu_tdmoe_fxo_fxs.Size = New System.Drawing.Size(214, 22)
        Me.mnu_tdmoe_fxo_fxs.Text = "TDMoE <-> FXO / FXS"
        '
        'mnu_tdmoe_fxo_fxs_32fxo
        '
        Me.mnu_tdmoe_fxo_fxs_32fxo.Name = "mnu_tdmoe_fxo_fxs_32fxo"
        Me.mnu_tdmoe_fxo_fxs_32fxo.Size = New System.Drawing.Size(157, 22)
        Me.mnu_tdmoe_fxo_fxs_32fxo.Text = "32FXO"
        '
        'mnu_tdmoe_fxo_fxs_64fxo
        '
        Me.mnu_tdmoe_fxo_fxs_64fxo.Name = "mnu_tdmoe_fxo_fxs_64fxo"
        Me.mnu_tdmoe_fxo_fxs_64fxo.Size = New System.Drawing.Size(157, 22)
        Me.mnu_tdmoe_fxo_fxs_64fxo.Text = "64FXO"
        '
        'mnu_tdmoe_fxo_fxs_32fxs
        '
        Me.mnu_tdmoe_fxo_fxs_32fxs.Name = "mnu_tdmoe_fxo_fxs_32fxs"
        Me.mnu_tdmoe_fxo_fxs_32fxs.Size = New System.Drawing.Size(157, 22)
        Me.mnu_tdmoe_fxo_fxs_32fxs.Text = "32FXS"
        '
        'mnu_tdmoe_fxo_fxs_64fxs
        '
        Me.mnu_tdmoe_fxo_fxs_64fxs.Name = "mnu_tdmoe_fxo_fxs_64fxs"
        Me.mnu_tdmoe_fxo_fxs_64fxs.Size = New System.Drawing.Size(157, 22)
        Me.mnu_tdmoe_fxo_fxs_64fxs.Text = "64FXS"
        '
        'mnu_tdmoe_fxo_fxs_16fxo_16fxs
        '
        Me.mnu_tdmoe_fxo_fxs_16fxo_16fxs.Name = "mnu_tdmoe_fxo_fxs_16fxo_16fxs"
        Me.mnu_tdmoe_fxo_fxs_16fxo_16fxs.Size = New System.Drawing.Size(157, 22)
        Me.mnu_tdmoe_fxo_fxs_16fxo_16fxs.Text = "16FXO / 16FXS"
        '
        'mnu_tdmoe_fxo_fxs_32fxo_32fxs
        '
        Me.mnu_tdmoe_fxo_fxs_32fxo_32fxs.Name = "mnu_tdmoe_fxo_fxs_32fxo_32fxs"
        Me.mnu_tdmoe_fxo_fxs_32fxo_32fxs.Size = New System.Drawing.Size(157, 22)
        Me.mnu_tdmoe_fxo_fxs_32fxo_32fxs.Text = "32FXO / 32FXS"
        '
        'mnu_tdmoe_fxo_fxs_e1
        '
        Me.mnu_tdmoe_fxo_fxs_e1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_tdmoe_fxo_fxs_e1_32fxo_e1_r2, Me.mnu_tdmoe_fxo_fxs_e1_32fxs_e1_r2, Me.mnu_tdmoe_fxo_fxs_e1_32fxo_e1_isdn, Me.mnu_tdmoe_fxo_fxs_e1_32fxs_e1_isdn})
        Me.mnu_tdmoe_fxo_fxs_e1.Name = "mnu_tdmoe_fxo_fxs_e1"
        Me.mnu_tdmoe_fxo_fxs_e1.Size = New System.Drawing.Size(214, 22)
        Me.mnu_tdmoe_fxo_fxs_e1.Text = "TDMoE <-> FXO / FXS / E1"
        '
        'mnu_tdmoe_fxo_fxs_e1_32fxo_e1_r2
        '
        Me.mnu_tdmoe_fxo_fxs_e1_32fxo_e1_r2.Name = "mnu_tdmoe_fxo_fxs_e1_32fxo_e1_r2"
        Me.mnu_tdmoe_fxo_fxs_e1_32fxo_e1_r2.Size = New System.Drawing.Size(170, 22)
        Me.mnu_tdmoe_fxo_fxs_e1_32fxo_e1_r2.Text = "32FXO + E1 R2"
        '
        'mnu_tdmoe_fxo_fxs_e1_32fxs_e1_r2
        '
        Me.mnu_tdmoe_fxo_fxs_e1_32fxs_e1_r2.Name = "mnu_tdmoe_fxo_fxs_e1_32fxs_e1_r2"
        Me.mnu_tdmoe_fxo_fxs_e1_32fxs_e1_r2.Size = New System.Drawing.Size(170, 22)
        Me.mnu_tdmoe_fxo_fxs_e1_32fxs_e1_r2.Text = "32FXS + E1 R2"
        '
        'mnu_tdmoe_e1
        '
        Me.mnu_tdmoe_e1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_tdmoe_e1_r2, Me.mnu_tdmoe_e1_isdn})
        Me.mnu_tdmoe_e1.Name = "mnu_tdmoe_e1"
        Me.mnu_tdmoe_e1.Size = New System.Drawing.Size(214, 22)
        Me.mnu_tdmoe_e1.Text = "TDMoE <-> E1"
        '
        'mnu_envia_conf
        '
        Me.mnu_envia_conf.Name = "mnu_envia_conf"
        Me.mnu_envia_conf.Size = New System.Drawing.Size(71, 20)
        Me.mnu_envia_conf.Text = "Envia Conf"
        '
        'mnu_retorna
        '
        Me.mnu_retorna.Name = "mnu_retorna"
        Me.mnu_retorna.Size = New System.Drawing.Size(58, 20)
        Me.mnu_retorna.Text = "Retorna"
        '
        'txt_conf
        '
        Me.txt_conf.Location = New System.Drawing.Point(7, 34)
        Me.txt_conf.Multiline = True
        Me.txt_conf.Name = "txt_conf"
        Me.txt_conf.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_conf.Size = New System.Drawing.Size(521, 329)
        Me.txt_conf.TabIndex = 1
        '
        'mnu_tdmoe_fxo_fxs_e1_32fxo_e1_isdn
        '
        Me.mnu_tdmoe_fxo_fxs_e1_32fxo_e1_isdn.Name = "mnu_tdmoe_fxo_fxs_e1_32fxo_e1_isdn"
        Me.mnu_tdmoe_fxo_fxs_e1_32fxo_e1_isdn.Size = New System.Drawing.Size(170, 22)
        Me.mnu_tdmoe_fxo_fxs_e1_32fxo_e1_isdn.Text = "32FXO + E1 ISDN"
        '
        'mnu_tdmoe_fxo_fxs_e1_32fxs_e1_isdn
        '
        Me.mnu_tdmoe_fxo_fxs_e1_32fxs_e1_isdn.Name = "mnu_tdmoe_fxo_fxs_e1_32fxs_e1_isdn"
        Me.mnu_tdmoe_fxo_fxs_e1_32fxs_e1_isdn.Size = New System.Drawing.Size(170, 22)
        Me.mnu_tdmoe_fxo_fxs_e1_32fxs_e1_isdn.Text = "32FXS + E1 ISDN"
        '
        'mnu_tdmoe_e1_r2
        '
        Me.mnu_tdmoe_e1_r2.Name = "mnu_tdmoe_e1_r2"
        Me.mnu_tdmoe_e1_r2.Size = New System.Drawing.Size(152, 22)
        Me.mnu_tdmoe_e1_r2.Text = "E1 R2"
        '
        'mnu_tdmoe_e1_isdn
        '
        Me.mnu_tdmoe_e1_isdn.Name = "mnu_tdmoe_e1_isdn"
        Me.mnu_tdmoe_e1_isdn.Size = New System.Drawing.Size(152, 22)
        Me.mnu_tdmoe_e1_isdn.Text = "E1 ISDN"
        '
        'frm_conf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(534, 371)
        Me.Controls.Add(Me.txt_conf)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frm_conf"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Exemplos de Configurações"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnu_CB3000E1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_CB3000TDMoE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_envia_conf As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_retorna As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_E1R2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_R2MFC5c As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_tdmoe_fxo_fxs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_tdmoe_fxo_fxs_e1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_tdmoe_e1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txt_conf As System.Windows.Forms.TextBox
    Friend WithEvents mnu_r2_16fxo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_r2_30fxo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_r2_16fxs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_r2_30fxs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_r2_16fxo_16fxs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_r2_4fxo_26fxs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_r2_mfc5c_16fxo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_r2_mfc5c_30fxo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_r2_mfc5c_16fxs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_r2_mfc5c_30fxs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_r2_mfc5c_16fxo_16fxs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_r2_mfc5c_4fxo_26fxs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_tdmoe_fxo_fxs_32fxo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_tdmoe_fxo_fxs_64fxo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_tdmoe_fxo_fxs_32fxs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_tdmoe_fxo_fxs_64fxs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_tdmoe_fxo_fxs_16fxo_16fxs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_tdmoe_fxo_fxs_32fxo_32fxs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_tdmoe_fxo_fxs_e1_32fxo_e1_r2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_tdmoe_fxo_fxs_e1_32fxs_e1_r2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_tdmoe_fxo_fxs_e1_32fxo_e1_isdn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_tdmoe_fxo_fxs_e1_32fxs_e1_isdn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_tdmoe_e1_r2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_tdmoe_e1_isdn As System.Windows.Forms.ToolStripMenuItem
End Class
