<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Documento = New System.Windows.Forms.RichTextBox
        Me.MouseContexto = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopiarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ColarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SepToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator
        Me.SelecionarTudoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.RemoverSelecionadoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.Statusbar = New System.Windows.Forms.ToolStripStatusLabel
        Me.Cordialog = New System.Windows.Forms.ColorDialog
        Me.Fontedialogo = New System.Windows.Forms.FontDialog
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.NovoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AbrirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Salvarc = New System.Windows.Forms.ToolStripMenuItem
        Me.SepToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator
        Me.Read = New System.Windows.Forms.ToolStripMenuItem
        Me.SepToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator
        Me.FecharToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton
        Me.DesfazerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RefazerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SepToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.ColarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopiarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RecortarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SepToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.Del = New System.Windows.Forms.ToolStripMenuItem
        Me.SelecionarTudoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LimparTudoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SepToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.LocalizarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripDropDownButton3 = New System.Windows.Forms.ToolStripDropDownButton
        Me.BlocoDeNotasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripDropDownButton4 = New System.Windows.Forms.ToolStripDropDownButton
        Me.CorDoFundoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FonteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripDropDownButton5 = New System.Windows.Forms.ToolStripDropDownButton
        Me.DataAtualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HoraAtualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DataHoraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SepToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.GTALinesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HandlingLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CarmodsLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IDELineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CarcolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripDropDownButton6 = New System.Windows.Forms.ToolStripDropDownButton
        Me.ChangelogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VerificarAtualizaçõesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SobreOGMBReadmeEditorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SepToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator
        Me.ReportBugsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MouseContexto.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Documento
        '
        Me.Documento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Documento.AutoWordSelection = True
        Me.Documento.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Documento.ContextMenuStrip = Me.MouseContexto
        Me.Documento.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Documento.Location = New System.Drawing.Point(0, 23)
        Me.Documento.Name = "Documento"
        Me.Documento.Size = New System.Drawing.Size(746, 480)
        Me.Documento.TabIndex = 0
        Me.Documento.Text = ""
        Me.Documento.WordWrap = False
        '
        'MouseContexto
        '
        Me.MouseContexto.DropShadowEnabled = False
        Me.MouseContexto.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColarToolStripMenuItem1, Me.CopiarToolStripMenuItem1, Me.CutToolStripMenuItem, Me.SepToolStripMenuItem5, Me.SelecionarTudoToolStripMenuItem1, Me.RemoverSelecionadoToolStripMenuItem})
        Me.MouseContexto.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MouseContexto.Name = "MouseContexto"
        Me.MouseContexto.Size = New System.Drawing.Size(204, 142)
        '
        'CopiarToolStripMenuItem1
        '
        Me.CopiarToolStripMenuItem1.BackColor = System.Drawing.SystemColors.Control
        Me.CopiarToolStripMenuItem1.ForeColor = System.Drawing.Color.Black
        Me.CopiarToolStripMenuItem1.Image = Global.syritia.My.Resources.Resources.Copiar
        Me.CopiarToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CopiarToolStripMenuItem1.Name = "CopiarToolStripMenuItem1"
        Me.CopiarToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopiarToolStripMenuItem1.Size = New System.Drawing.Size(203, 22)
        Me.CopiarToolStripMenuItem1.Text = "Copy"
        '
        'ColarToolStripMenuItem1
        '
        Me.ColarToolStripMenuItem1.BackColor = System.Drawing.SystemColors.Control
        Me.ColarToolStripMenuItem1.ForeColor = System.Drawing.Color.Black
        Me.ColarToolStripMenuItem1.Image = Global.syritia.My.Resources.Resources.Colar
        Me.ColarToolStripMenuItem1.Name = "ColarToolStripMenuItem1"
        Me.ColarToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.ColarToolStripMenuItem1.Size = New System.Drawing.Size(203, 22)
        Me.ColarToolStripMenuItem1.Text = "Paste"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = Global.syritia.My.Resources.Resources.Recortar
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'SepToolStripMenuItem5
        '
        Me.SepToolStripMenuItem5.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.SepToolStripMenuItem5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SepToolStripMenuItem5.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.SepToolStripMenuItem5.Name = "SepToolStripMenuItem5"
        Me.SepToolStripMenuItem5.Size = New System.Drawing.Size(200, 6)
        '
        'SelecionarTudoToolStripMenuItem1
        '
        Me.SelecionarTudoToolStripMenuItem1.BackColor = System.Drawing.SystemColors.Control
        Me.SelecionarTudoToolStripMenuItem1.ForeColor = System.Drawing.Color.Black
        Me.SelecionarTudoToolStripMenuItem1.Image = Global.syritia.My.Resources.Resources.Selecionar
        Me.SelecionarTudoToolStripMenuItem1.Name = "SelecionarTudoToolStripMenuItem1"
        Me.SelecionarTudoToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelecionarTudoToolStripMenuItem1.Size = New System.Drawing.Size(203, 22)
        Me.SelecionarTudoToolStripMenuItem1.Text = "Select All"
        '
        'RemoverSelecionadoToolStripMenuItem
        '
        Me.RemoverSelecionadoToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.RemoverSelecionadoToolStripMenuItem.Image = Global.syritia.My.Resources.Resources.user_trash
        Me.RemoverSelecionadoToolStripMenuItem.Name = "RemoverSelecionadoToolStripMenuItem"
        Me.RemoverSelecionadoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.RemoverSelecionadoToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.RemoverSelecionadoToolStripMenuItem.Text = "Remove Selected"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.StatusStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Statusbar})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 503)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(746, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Statusbar
        '
        Me.Statusbar.Name = "Statusbar"
        Me.Statusbar.Size = New System.Drawing.Size(38, 17)
        Me.Statusbar.Text = "Ready"
        '
        'Cordialog
        '
        Me.Cordialog.Color = System.Drawing.Color.White
        '
        'Fontedialogo
        '
        Me.Fontedialogo.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fontedialogo.ShowColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton1, Me.ToolStripDropDownButton2, Me.ToolStripDropDownButton3, Me.ToolStripDropDownButton4, Me.ToolStripDropDownButton5, Me.ToolStripDropDownButton6})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.ShowItemToolTips = False
        Me.ToolStrip1.Size = New System.Drawing.Size(746, 20)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NovoToolStripMenuItem, Me.AbrirToolStripMenuItem, Me.Salvarc, Me.SepToolStripMenuItem, Me.Read, Me.SepToolStripMenuItem6, Me.FecharToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.ShowDropDownArrow = False
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(27, 17)
        Me.ToolStripDropDownButton1.Text = "File"
        '
        'NovoToolStripMenuItem
        '
        Me.NovoToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NovoToolStripMenuItem.Image = Global.syritia.My.Resources.Resources.Novo
        Me.NovoToolStripMenuItem.Name = "NovoToolStripMenuItem"
        Me.NovoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NovoToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NovoToolStripMenuItem.Text = "New"
        '
        'AbrirToolStripMenuItem
        '
        Me.AbrirToolStripMenuItem.Image = Global.syritia.My.Resources.Resources.Abrir
        Me.AbrirToolStripMenuItem.Name = "AbrirToolStripMenuItem"
        Me.AbrirToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.AbrirToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AbrirToolStripMenuItem.Text = "Open"
        '
        'Salvarc
        '
        Me.Salvarc.Enabled = False
        Me.Salvarc.Image = Global.syritia.My.Resources.Resources.Salvar
        Me.Salvarc.Name = "Salvarc"
        Me.Salvarc.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.Salvarc.Size = New System.Drawing.Size(152, 22)
        Me.Salvarc.Text = "Save"
        '
        'SepToolStripMenuItem
        '
        Me.SepToolStripMenuItem.Name = "SepToolStripMenuItem"
        Me.SepToolStripMenuItem.Size = New System.Drawing.Size(149, 6)
        '
        'Read
        '
        Me.Read.Name = "Read"
        Me.Read.Size = New System.Drawing.Size(152, 22)
        Me.Read.Text = "Read Mode"
        '
        'SepToolStripMenuItem6
        '
        Me.SepToolStripMenuItem6.Name = "SepToolStripMenuItem6"
        Me.SepToolStripMenuItem6.Size = New System.Drawing.Size(149, 6)
        '
        'FecharToolStripMenuItem
        '
        Me.FecharToolStripMenuItem.Image = Global.syritia.My.Resources.Resources.Sair
        Me.FecharToolStripMenuItem.Name = "FecharToolStripMenuItem"
        Me.FecharToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.FecharToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.FecharToolStripMenuItem.Text = "Quit"
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DesfazerToolStripMenuItem, Me.RefazerToolStripMenuItem, Me.SepToolStripMenuItem1, Me.ColarToolStripMenuItem, Me.CopiarToolStripMenuItem, Me.RecortarToolStripMenuItem, Me.SepToolStripMenuItem2, Me.Del, Me.SelecionarTudoToolStripMenuItem, Me.LimparTudoToolStripMenuItem, Me.SepToolStripMenuItem4, Me.LocalizarToolStripMenuItem})
        Me.ToolStripDropDownButton2.Image = CType(resources.GetObject("ToolStripDropDownButton2.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.ShowDropDownArrow = False
        Me.ToolStripDropDownButton2.Size = New System.Drawing.Size(29, 17)
        Me.ToolStripDropDownButton2.Text = "Edit"
        '
        'DesfazerToolStripMenuItem
        '
        Me.DesfazerToolStripMenuItem.Image = Global.syritia.My.Resources.Resources.Desfazer
        Me.DesfazerToolStripMenuItem.Name = "DesfazerToolStripMenuItem"
        Me.DesfazerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.DesfazerToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.DesfazerToolStripMenuItem.Text = "Undo"
        '
        'RefazerToolStripMenuItem
        '
        Me.RefazerToolStripMenuItem.Image = Global.syritia.My.Resources.Resources.Refazer
        Me.RefazerToolStripMenuItem.Name = "RefazerToolStripMenuItem"
        Me.RefazerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.RefazerToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.RefazerToolStripMenuItem.Text = "Redo"
        '
        'SepToolStripMenuItem1
        '
        Me.SepToolStripMenuItem1.Name = "SepToolStripMenuItem1"
        Me.SepToolStripMenuItem1.Size = New System.Drawing.Size(164, 6)
        '
        'ColarToolStripMenuItem
        '
        Me.ColarToolStripMenuItem.Image = Global.syritia.My.Resources.Resources.Colar
        Me.ColarToolStripMenuItem.Name = "ColarToolStripMenuItem"
        Me.ColarToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.ColarToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.ColarToolStripMenuItem.Text = "Paste"
        '
        'CopiarToolStripMenuItem
        '
        Me.CopiarToolStripMenuItem.Image = Global.syritia.My.Resources.Resources.Copiar
        Me.CopiarToolStripMenuItem.Name = "CopiarToolStripMenuItem"
        Me.CopiarToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopiarToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.CopiarToolStripMenuItem.Text = "Copy"
        '
        'RecortarToolStripMenuItem
        '
        Me.RecortarToolStripMenuItem.Image = Global.syritia.My.Resources.Resources.Recortar
        Me.RecortarToolStripMenuItem.Name = "RecortarToolStripMenuItem"
        Me.RecortarToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.RecortarToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.RecortarToolStripMenuItem.Text = "Cut"
        '
        'SepToolStripMenuItem2
        '
        Me.SepToolStripMenuItem2.Name = "SepToolStripMenuItem2"
        Me.SepToolStripMenuItem2.Size = New System.Drawing.Size(164, 6)
        '
        'Del
        '
        Me.Del.Image = Global.syritia.My.Resources.Resources.user_trash
        Me.Del.Name = "Del"
        Me.Del.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.Del.Size = New System.Drawing.Size(167, 22)
        Me.Del.Text = "Remove"
        '
        'SelecionarTudoToolStripMenuItem
        '
        Me.SelecionarTudoToolStripMenuItem.Image = Global.syritia.My.Resources.Resources.Selecionar
        Me.SelecionarTudoToolStripMenuItem.Name = "SelecionarTudoToolStripMenuItem"
        Me.SelecionarTudoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelecionarTudoToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.SelecionarTudoToolStripMenuItem.Text = "Select All"
        '
        'LimparTudoToolStripMenuItem
        '
        Me.LimparTudoToolStripMenuItem.Image = Global.syritia.My.Resources.Resources.Limpar
        Me.LimparTudoToolStripMenuItem.Name = "LimparTudoToolStripMenuItem"
        Me.LimparTudoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LimparTudoToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.LimparTudoToolStripMenuItem.Text = "Clean"
        '
        'SepToolStripMenuItem4
        '
        Me.SepToolStripMenuItem4.Name = "SepToolStripMenuItem4"
        Me.SepToolStripMenuItem4.Size = New System.Drawing.Size(164, 6)
        '
        'LocalizarToolStripMenuItem
        '
        Me.LocalizarToolStripMenuItem.Image = Global.syritia.My.Resources.Resources.system_search
        Me.LocalizarToolStripMenuItem.Name = "LocalizarToolStripMenuItem"
        Me.LocalizarToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.LocalizarToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.LocalizarToolStripMenuItem.Text = "Find"
        '
        'ToolStripDropDownButton3
        '
        Me.ToolStripDropDownButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BlocoDeNotasToolStripMenuItem})
        Me.ToolStripDropDownButton3.Image = CType(resources.GetObject("ToolStripDropDownButton3.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        Me.ToolStripDropDownButton3.ShowDropDownArrow = False
        Me.ToolStripDropDownButton3.Size = New System.Drawing.Size(30, 17)
        Me.ToolStripDropDownButton3.Text = "Run"
        '
        'BlocoDeNotasToolStripMenuItem
        '
        Me.BlocoDeNotasToolStripMenuItem.Image = Global.syritia.My.Resources.Resources.Notepad
        Me.BlocoDeNotasToolStripMenuItem.Name = "BlocoDeNotasToolStripMenuItem"
        Me.BlocoDeNotasToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.BlocoDeNotasToolStripMenuItem.Text = "Windows Notepad"
        '
        'ToolStripDropDownButton4
        '
        Me.ToolStripDropDownButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CorDoFundoToolStripMenuItem, Me.FonteToolStripMenuItem})
        Me.ToolStripDropDownButton4.Image = CType(resources.GetObject("ToolStripDropDownButton4.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton4.Name = "ToolStripDropDownButton4"
        Me.ToolStripDropDownButton4.ShowDropDownArrow = False
        Me.ToolStripDropDownButton4.Size = New System.Drawing.Size(45, 17)
        Me.ToolStripDropDownButton4.Text = "Format"
        '
        'CorDoFundoToolStripMenuItem
        '
        Me.CorDoFundoToolStripMenuItem.Image = Global.syritia.My.Resources.Resources.Cor
        Me.CorDoFundoToolStripMenuItem.Name = "CorDoFundoToolStripMenuItem"
        Me.CorDoFundoToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CorDoFundoToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.CorDoFundoToolStripMenuItem.Text = "Background Color"
        '
        'FonteToolStripMenuItem
        '
        Me.FonteToolStripMenuItem.Image = Global.syritia.My.Resources.Resources.Fonte
        Me.FonteToolStripMenuItem.Name = "FonteToolStripMenuItem"
        Me.FonteToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FonteToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.FonteToolStripMenuItem.Text = "Font"
        '
        'ToolStripDropDownButton5
        '
        Me.ToolStripDropDownButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DataAtualToolStripMenuItem, Me.HoraAtualToolStripMenuItem, Me.DataHoraToolStripMenuItem, Me.SepToolStripMenuItem3, Me.GTALinesToolStripMenuItem})
        Me.ToolStripDropDownButton5.Image = CType(resources.GetObject("ToolStripDropDownButton5.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton5.Name = "ToolStripDropDownButton5"
        Me.ToolStripDropDownButton5.ShowDropDownArrow = False
        Me.ToolStripDropDownButton5.Size = New System.Drawing.Size(40, 17)
        Me.ToolStripDropDownButton5.Text = "Insert"
        '
        'DataAtualToolStripMenuItem
        '
        Me.DataAtualToolStripMenuItem.Image = Global.syritia.My.Resources.Resources.Calendario
        Me.DataAtualToolStripMenuItem.Name = "DataAtualToolStripMenuItem"
        Me.DataAtualToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.DataAtualToolStripMenuItem.Text = "Date"
        '
        'HoraAtualToolStripMenuItem
        '
        Me.HoraAtualToolStripMenuItem.Image = Global.syritia.My.Resources.Resources.Relogio
        Me.HoraAtualToolStripMenuItem.Name = "HoraAtualToolStripMenuItem"
        Me.HoraAtualToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.HoraAtualToolStripMenuItem.Text = "Hour"
        '
        'DataHoraToolStripMenuItem
        '
        Me.DataHoraToolStripMenuItem.Name = "DataHoraToolStripMenuItem"
        Me.DataHoraToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.DataHoraToolStripMenuItem.Text = "Hour + Date"
        '
        'SepToolStripMenuItem3
        '
        Me.SepToolStripMenuItem3.Name = "SepToolStripMenuItem3"
        Me.SepToolStripMenuItem3.Size = New System.Drawing.Size(149, 6)
        '
        'GTALinesToolStripMenuItem
        '
        Me.GTALinesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HandlingLineToolStripMenuItem, Me.CarmodsLineToolStripMenuItem, Me.IDELineToolStripMenuItem, Me.CarcolsToolStripMenuItem})
        Me.GTALinesToolStripMenuItem.Name = "GTALinesToolStripMenuItem"
        Me.GTALinesToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.GTALinesToolStripMenuItem.Text = "GTA Lines"
        '
        'HandlingLineToolStripMenuItem
        '
        Me.HandlingLineToolStripMenuItem.Name = "HandlingLineToolStripMenuItem"
        Me.HandlingLineToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.HandlingLineToolStripMenuItem.Text = "Handling Line"
        '
        'CarmodsLineToolStripMenuItem
        '
        Me.CarmodsLineToolStripMenuItem.Name = "CarmodsLineToolStripMenuItem"
        Me.CarmodsLineToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.CarmodsLineToolStripMenuItem.Text = "Carmods"
        '
        'IDELineToolStripMenuItem
        '
        Me.IDELineToolStripMenuItem.Name = "IDELineToolStripMenuItem"
        Me.IDELineToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.IDELineToolStripMenuItem.Text = "IDE Line"
        '
        'CarcolsToolStripMenuItem
        '
        Me.CarcolsToolStripMenuItem.Name = "CarcolsToolStripMenuItem"
        Me.CarcolsToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.CarcolsToolStripMenuItem.Text = "Carcols"
        '
        'ToolStripDropDownButton6
        '
        Me.ToolStripDropDownButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangelogToolStripMenuItem, Me.VerificarAtualizaçõesToolStripMenuItem, Me.SobreOGMBReadmeEditorToolStripMenuItem, Me.SepToolStripMenuItem7, Me.ReportBugsToolStripMenuItem})
        Me.ToolStripDropDownButton6.Image = CType(resources.GetObject("ToolStripDropDownButton6.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton6.Name = "ToolStripDropDownButton6"
        Me.ToolStripDropDownButton6.ShowDropDownArrow = False
        Me.ToolStripDropDownButton6.Size = New System.Drawing.Size(32, 17)
        Me.ToolStripDropDownButton6.Text = "Help"
        '
        'ChangelogToolStripMenuItem
        '
        Me.ChangelogToolStripMenuItem.Image = Global.syritia.My.Resources.Resources.internet_news_reader
        Me.ChangelogToolStripMenuItem.Name = "ChangelogToolStripMenuItem"
        Me.ChangelogToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.ChangelogToolStripMenuItem.Text = "Changelog"
        '
        'VerificarAtualizaçõesToolStripMenuItem
        '
        Me.VerificarAtualizaçõesToolStripMenuItem.Image = Global.syritia.My.Resources.Resources.Update
        Me.VerificarAtualizaçõesToolStripMenuItem.Name = "VerificarAtualizaçõesToolStripMenuItem"
        Me.VerificarAtualizaçõesToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.VerificarAtualizaçõesToolStripMenuItem.Text = "Check for Updates"
        '
        'SobreOGMBReadmeEditorToolStripMenuItem
        '
        Me.SobreOGMBReadmeEditorToolStripMenuItem.Image = Global.syritia.My.Resources.Resources.help_browser
        Me.SobreOGMBReadmeEditorToolStripMenuItem.Name = "SobreOGMBReadmeEditorToolStripMenuItem"
        Me.SobreOGMBReadmeEditorToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.SobreOGMBReadmeEditorToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.SobreOGMBReadmeEditorToolStripMenuItem.Text = "About ZALSANIX Code Editor"
        '
        'SepToolStripMenuItem7
        '
        Me.SepToolStripMenuItem7.Name = "SepToolStripMenuItem7"
        Me.SepToolStripMenuItem7.Size = New System.Drawing.Size(213, 6)
        '
        'ReportBugsToolStripMenuItem
        '
        Me.ReportBugsToolStripMenuItem.Name = "ReportBugsToolStripMenuItem"
        Me.ReportBugsToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.ReportBugsToolStripMenuItem.Text = "Report Bugs"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(746, 525)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Documento)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New document - ZALSANIX Code Editor"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MouseContexto.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Documento As System.Windows.Forms.RichTextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Statusbar As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Cordialog As System.Windows.Forms.ColorDialog
    Friend WithEvents Fontedialogo As System.Windows.Forms.FontDialog
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents NovoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AbrirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Salvarc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepToolStripMenuItem As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Read As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FecharToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents DesfazerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefazerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ColarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopiarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecortarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelecionarTudoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LimparTudoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LocalizarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton3 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents BlocoDeNotasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton4 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents CorDoFundoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FonteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton5 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents DataAtualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HoraAtualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GTALinesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HandlingLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CarmodsLineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IDELineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CarcolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton6 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ChangelogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerificarAtualizaçõesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SobreOGMBReadmeEditorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents MouseContexto As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopiarToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColarToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelecionarTudoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Del As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoverSelecionadoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataHoraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportBugsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
