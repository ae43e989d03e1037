<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NuovoProgettoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalvaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnteprimaImmediataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopiaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncollaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TagliaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnnullaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RipristinaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelezionaTuttoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataEOraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InserisciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ElencoPuntatoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ElencoNumeratoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabellaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImmagineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VideoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DivToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CasellaDiTestoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AreaDiTestoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioButtonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckboxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioButtonToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChiedimiTuttiITagToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformazioniSuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EasyHtmlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuidaAlSoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Label1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.Location = New System.Drawing.Point(22, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(265, 31)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Easy Html  - Beta 1"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.OldLace
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolStripMenuItem2, Me.InserisciToolStripMenuItem, Me.InformazioniSuToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1104, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuovoProgettoToolStripMenuItem, Me.ApriToolStripMenuItem, Me.SalvaToolStripMenuItem, Me.AnteprimaImmediataToolStripMenuItem, Me.EsciToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NuovoProgettoToolStripMenuItem
        '
        Me.NuovoProgettoToolStripMenuItem.Name = "NuovoProgettoToolStripMenuItem"
        Me.NuovoProgettoToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.NuovoProgettoToolStripMenuItem.Text = "Nuovo Progetto"
        '
        'ApriToolStripMenuItem
        '
        Me.ApriToolStripMenuItem.Name = "ApriToolStripMenuItem"
        Me.ApriToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.ApriToolStripMenuItem.Text = "Apri file html"
        '
        'SalvaToolStripMenuItem
        '
        Me.SalvaToolStripMenuItem.Name = "SalvaToolStripMenuItem"
        Me.SalvaToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.SalvaToolStripMenuItem.Text = "Salva file html"
        '
        'AnteprimaImmediataToolStripMenuItem
        '
        Me.AnteprimaImmediataToolStripMenuItem.Name = "AnteprimaImmediataToolStripMenuItem"
        Me.AnteprimaImmediataToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.AnteprimaImmediataToolStripMenuItem.Text = "Anteprima immediata"
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        Me.EsciToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.EsciToolStripMenuItem.Text = "Esci "
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopiaToolStripMenuItem, Me.IncollaToolStripMenuItem, Me.TagliaToolStripMenuItem, Me.AnnullaToolStripMenuItem, Me.RipristinaToolStripMenuItem, Me.SelezionaTuttoToolStripMenuItem, Me.DataEOraToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(66, 20)
        Me.ToolStripMenuItem2.Text = "Modifica"
        '
        'CopiaToolStripMenuItem
        '
        Me.CopiaToolStripMenuItem.Name = "CopiaToolStripMenuItem"
        Me.CopiaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CopiaToolStripMenuItem.Text = "Copia"
        '
        'IncollaToolStripMenuItem
        '
        Me.IncollaToolStripMenuItem.Name = "IncollaToolStripMenuItem"
        Me.IncollaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.IncollaToolStripMenuItem.Text = "Incolla"
        '
        'TagliaToolStripMenuItem
        '
        Me.TagliaToolStripMenuItem.Name = "TagliaToolStripMenuItem"
        Me.TagliaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.TagliaToolStripMenuItem.Text = "Taglia"
        '
        'AnnullaToolStripMenuItem
        '
        Me.AnnullaToolStripMenuItem.Name = "AnnullaToolStripMenuItem"
        Me.AnnullaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AnnullaToolStripMenuItem.Text = "Annulla"
        '
        'RipristinaToolStripMenuItem
        '
        Me.RipristinaToolStripMenuItem.Name = "RipristinaToolStripMenuItem"
        Me.RipristinaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.RipristinaToolStripMenuItem.Text = "Ripristina"
        '
        'SelezionaTuttoToolStripMenuItem
        '
        Me.SelezionaTuttoToolStripMenuItem.Name = "SelezionaTuttoToolStripMenuItem"
        Me.SelezionaTuttoToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SelezionaTuttoToolStripMenuItem.Text = "Seleziona tutto"
        '
        'DataEOraToolStripMenuItem
        '
        Me.DataEOraToolStripMenuItem.Name = "DataEOraToolStripMenuItem"
        Me.DataEOraToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.DataEOraToolStripMenuItem.Text = "Data e Ora"
        '
        'InserisciToolStripMenuItem
        '
        Me.InserisciToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TestoToolStripMenuItem, Me.LinkToolStripMenuItem, Me.ElencoPuntatoToolStripMenuItem, Me.ElencoNumeratoToolStripMenuItem, Me.TabellaToolStripMenuItem, Me.ImmagineToolStripMenuItem, Me.VideoToolStripMenuItem, Me.DivToolStripMenuItem, Me.FormToolStripMenuItem})
        Me.InserisciToolStripMenuItem.Name = "InserisciToolStripMenuItem"
        Me.InserisciToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.InserisciToolStripMenuItem.Text = "Inserisci"
        '
        'TestoToolStripMenuItem
        '
        Me.TestoToolStripMenuItem.Name = "TestoToolStripMenuItem"
        Me.TestoToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.TestoToolStripMenuItem.Text = "testo"
        '
        'LinkToolStripMenuItem
        '
        Me.LinkToolStripMenuItem.Name = "LinkToolStripMenuItem"
        Me.LinkToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.LinkToolStripMenuItem.Text = "link"
        '
        'ElencoPuntatoToolStripMenuItem
        '
        Me.ElencoPuntatoToolStripMenuItem.Name = "ElencoPuntatoToolStripMenuItem"
        Me.ElencoPuntatoToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ElencoPuntatoToolStripMenuItem.Text = "elenco puntato"
        '
        'ElencoNumeratoToolStripMenuItem
        '
        Me.ElencoNumeratoToolStripMenuItem.Name = "ElencoNumeratoToolStripMenuItem"
        Me.ElencoNumeratoToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ElencoNumeratoToolStripMenuItem.Text = "elenco numerato"
        '
        'TabellaToolStripMenuItem
        '
        Me.TabellaToolStripMenuItem.Name = "TabellaToolStripMenuItem"
        Me.TabellaToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.TabellaToolStripMenuItem.Text = "tabella"
        '
        'ImmagineToolStripMenuItem
        '
        Me.ImmagineToolStripMenuItem.Name = "ImmagineToolStripMenuItem"
        Me.ImmagineToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ImmagineToolStripMenuItem.Text = "immagine"
        '
        'VideoToolStripMenuItem
        '
        Me.VideoToolStripMenuItem.Name = "VideoToolStripMenuItem"
        Me.VideoToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.VideoToolStripMenuItem.Text = "video"
        '
        'DivToolStripMenuItem
        '
        Me.DivToolStripMenuItem.Name = "DivToolStripMenuItem"
        Me.DivToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.DivToolStripMenuItem.Text = "div"
        '
        'FormToolStripMenuItem
        '
        Me.FormToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CasellaDiTestoToolStripMenuItem, Me.AreaDiTestoToolStripMenuItem, Me.RadioButtonToolStripMenuItem, Me.CheckboxToolStripMenuItem, Me.RadioButtonToolStripMenuItem1, Me.ChiedimiTuttiITagToolStripMenuItem})
        Me.FormToolStripMenuItem.Name = "FormToolStripMenuItem"
        Me.FormToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.FormToolStripMenuItem.Text = "form"
        '
        'CasellaDiTestoToolStripMenuItem
        '
        Me.CasellaDiTestoToolStripMenuItem.Name = "CasellaDiTestoToolStripMenuItem"
        Me.CasellaDiTestoToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.CasellaDiTestoToolStripMenuItem.Text = "casella di testo"
        '
        'AreaDiTestoToolStripMenuItem
        '
        Me.AreaDiTestoToolStripMenuItem.Name = "AreaDiTestoToolStripMenuItem"
        Me.AreaDiTestoToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.AreaDiTestoToolStripMenuItem.Text = "area di testo"
        '
        'RadioButtonToolStripMenuItem
        '
        Me.RadioButtonToolStripMenuItem.Name = "RadioButtonToolStripMenuItem"
        Me.RadioButtonToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.RadioButtonToolStripMenuItem.Text = "radio button"
        '
        'CheckboxToolStripMenuItem
        '
        Me.CheckboxToolStripMenuItem.Name = "CheckboxToolStripMenuItem"
        Me.CheckboxToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.CheckboxToolStripMenuItem.Text = "checkbox"
        '
        'RadioButtonToolStripMenuItem1
        '
        Me.RadioButtonToolStripMenuItem1.Name = "RadioButtonToolStripMenuItem1"
        Me.RadioButtonToolStripMenuItem1.Size = New System.Drawing.Size(171, 22)
        Me.RadioButtonToolStripMenuItem1.Text = "radio button"
        '
        'ChiedimiTuttiITagToolStripMenuItem
        '
        Me.ChiedimiTuttiITagToolStripMenuItem.Name = "ChiedimiTuttiITagToolStripMenuItem"
        Me.ChiedimiTuttiITagToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ChiedimiTuttiITagToolStripMenuItem.Text = "chiedimi tutti i tag"
        Me.ChiedimiTuttiITagToolStripMenuItem.ToolTipText = "Funzione speciale di EasyHtml: ti verranno chiesti tutti i tag che vuoi e altre i" & _
    "nformazioni e  verrà creato un form personalizzato senza scrivere alcuna riga di " & _
    "codice html"
        '
        'InformazioniSuToolStripMenuItem
        '
        Me.InformazioniSuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EasyHtmlToolStripMenuItem, Me.ToolStripMenuItem1, Me.GuidaAlSoftwareToolStripMenuItem})
        Me.InformazioniSuToolStripMenuItem.Name = "InformazioniSuToolStripMenuItem"
        Me.InformazioniSuToolStripMenuItem.Size = New System.Drawing.Size(24, 20)
        Me.InformazioniSuToolStripMenuItem.Text = "?"
        '
        'EasyHtmlToolStripMenuItem
        '
        Me.EasyHtmlToolStripMenuItem.Name = "EasyHtmlToolStripMenuItem"
        Me.EasyHtmlToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.EasyHtmlToolStripMenuItem.Text = "Informazioni su EasyHtml"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem1.Text = "Sito web sviluppatore"
        '
        'GuidaAlSoftwareToolStripMenuItem
        '
        Me.GuidaAlSoftwareToolStripMenuItem.Name = "GuidaAlSoftwareToolStripMenuItem"
        Me.GuidaAlSoftwareToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.GuidaAlSoftwareToolStripMenuItem.Text = "Guida al software"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(313, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(415, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Scrivi codice manualmente o usa la barra dei menu"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(960, 85)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(69, 35)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "ESCI"
        Me.ToolTip1.SetToolTip(Me.Button2, "Clicca qui per uscire dal programma")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Location = New System.Drawing.Point(1571, 519)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Size = New System.Drawing.Size(180, 98)
        Me.WebBrowser2.TabIndex = 7
        Me.WebBrowser2.Visible = False
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!)
        Me.Button3.Location = New System.Drawing.Point(727, 577)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(302, 115)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "Scarica aggiornamento"
        Me.ToolTip1.SetToolTip(Me.Button3, "Clicca qui per scaricare l'aggiornamento del programma.")
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(21, 152)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(733, 445)
        Me.RichTextBox1.TabIndex = 9
        Me.RichTextBox1.Text = ""
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(786, 126)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(243, 433)
        Me.RichTextBox2.TabIndex = 11
        Me.RichTextBox2.Text = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(822, 94)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(108, 20)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Spiegazione"
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(17, 18)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 29)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "Nuovo"
        Me.ToolTip1.SetToolTip(Me.Button1, "Crea nuovo progetto")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.Location = New System.Drawing.Point(194, 19)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(72, 29)
        Me.Button10.TabIndex = 12
        Me.Button10.Text = "Anteprima"
        Me.ToolTip1.SetToolTip(Me.Button10, "Visualizza un'anteprima immediata del tuo codice")
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.Location = New System.Drawing.Point(131, 18)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(57, 30)
        Me.Button9.TabIndex = 18
        Me.Button9.Text = "Salva"
        Me.ToolTip1.SetToolTip(Me.Button9, "Salva il file html che hai appena creato!")
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.Location = New System.Drawing.Point(76, 19)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(49, 29)
        Me.Button8.TabIndex = 18
        Me.Button8.Text = "Apri"
        Me.ToolTip1.SetToolTip(Me.Button8, "Apri file html esistente")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.Location = New System.Drawing.Point(426, 11)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(37, 33)
        Me.Button17.TabIndex = 0
        Me.Button17.Text = "div"
        Me.ToolTip1.SetToolTip(Me.Button17, "inserisci un div")
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.Location = New System.Drawing.Point(375, 11)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(45, 32)
        Me.Button16.TabIndex = 0
        Me.Button16.Text = "video"
        Me.ToolTip1.SetToolTip(Me.Button16, "inserisci un video")
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.Location = New System.Drawing.Point(310, 10)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(59, 35)
        Me.Button15.TabIndex = 0
        Me.Button15.Text = "immagine"
        Me.ToolTip1.SetToolTip(Me.Button15, "inserisci un'immagine")
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.Location = New System.Drawing.Point(253, 11)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(51, 32)
        Me.Button14.TabIndex = 0
        Me.Button14.Text = "tabella"
        Me.ToolTip1.SetToolTip(Me.Button14, "inserisci una tabella")
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.Location = New System.Drawing.Point(185, 12)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(62, 35)
        Me.Button13.TabIndex = 0
        Me.Button13.Text = "elenco numerato"
        Me.ToolTip1.SetToolTip(Me.Button13, "inserisci un elenco numerato")
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.Location = New System.Drawing.Point(88, 11)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(91, 35)
        Me.Button12.TabIndex = 0
        Me.Button12.Text = "elenco puntato"
        Me.ToolTip1.SetToolTip(Me.Button12, "inserisci un elenco puntato")
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.Location = New System.Drawing.Point(50, 17)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(32, 26)
        Me.Button11.TabIndex = 0
        Me.Button11.Text = "link"
        Me.ToolTip1.SetToolTip(Me.Button11, "inserisci un link")
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Location = New System.Drawing.Point(6, 17)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(38, 26)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "testo"
        Me.ToolTip1.SetToolTip(Me.Button4, "inserisci testo")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button5)
        Me.TabPage2.Controls.Add(Me.ComboBox1)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.TextBox6)
        Me.TabPage2.Controls.Add(Me.TextBox5)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.RadioButton2)
        Me.TabPage2.Controls.Add(Me.RadioButton1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(673, 93)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(557, 17)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(89, 43)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "GENERA CODICE"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(407, 30)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(404, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Allineamento"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(287, 60)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(60, 20)
        Me.TextBox6.TabIndex = 2
        Me.TextBox6.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(287, 35)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(60, 20)
        Me.TextBox5.TabIndex = 2
        Me.TextBox5.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(209, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Altezza"
        Me.Label9.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(209, 37)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Larghezza"
        Me.Label8.Visible = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(25, 31)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(146, 17)
        Me.RadioButton2.TabIndex = 0
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Dimensioni personalizzate"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(25, 3)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(122, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Dimensione originale"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(673, 93)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(19, 3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "FATTI AIUTARE!"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(279, 49)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(155, 20)
        Me.TextBox4.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(27, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Testo alternativo"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(279, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(156, 20)
        Me.TextBox1.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(27, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(223, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Indica il percorso completo della tua immagine"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(34, 555)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(681, 119)
        Me.TabControl1.TabIndex = 14
        Me.TabControl1.Visible = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(835, 449)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(136, 70)
        Me.Button6.TabIndex = 15
        Me.Button6.Text = "Consulta una guida semplice all'HTML"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button10)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Location = New System.Drawing.Point(21, 60)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(290, 54)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "File"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button18)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Button17)
        Me.GroupBox2.Controls.Add(Me.Button16)
        Me.GroupBox2.Controls.Add(Me.Button15)
        Me.GroupBox2.Controls.Add(Me.Button14)
        Me.GroupBox2.Controls.Add(Me.Button13)
        Me.GroupBox2.Controls.Add(Me.Button12)
        Me.GroupBox2.Controls.Add(Me.Button11)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Location = New System.Drawing.Point(317, 61)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(463, 85)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Inserisci"
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(17, 54)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(141, 23)
        Me.Button18.TabIndex = 2
        Me.Button18.Text = "CREA UN FORM INTERO"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(182, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(141, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "altri elementi prossimamente!"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LemonChiffon
        Me.ClientSize = New System.Drawing.Size(1104, 733)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.WebBrowser2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Easy Html - Beta 1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents InserisciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformazioniSuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EasyHtmlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents LinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ElencoPuntatoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ElencoNumeratoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabellaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImmagineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DivToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuidaAlSoftwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EsciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents AnteprimaImmediataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents NuovoProgettoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopiaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IncollaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TagliaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnnullaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RipristinaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelezionaTuttoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataEOraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents SalvaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FormToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CasellaDiTestoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AreaDiTestoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioButtonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckboxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioButtonToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChiedimiTuttiITagToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button18 As System.Windows.Forms.Button

End Class
