<DoNotObfuscate()>
Partial Class ImportWizard
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImportWizard))
        Me.gbFileFormat = New System.Windows.Forms.GroupBox()
        Me.optMetel = New System.Windows.Forms.RadioButton()
        Me.optCsv = New System.Windows.Forms.RadioButton()
        Me.optXlsx = New System.Windows.Forms.RadioButton()
        Me.optXls = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblSubTitle = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblCompany = New System.Windows.Forms.Label()
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.gbWhat = New System.Windows.Forms.GroupBox()
        Me.optListinoFornitori = New System.Windows.Forms.RadioButton()
        Me.optFornitori = New System.Windows.Forms.RadioButton()
        Me.optListinoClienti = New System.Windows.Forms.RadioButton()
        Me.optArticoli = New System.Windows.Forms.RadioButton()
        Me.optClienti = New System.Windows.Forms.RadioButton()
        Me.gbHow = New System.Windows.Forms.GroupBox()
        Me.lblIdentityField = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.optAggiungi = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.optAggiorna = New System.Windows.Forms.RadioButton()
        Me.optAggiornaAggiungi = New System.Windows.Forms.RadioButton()
        Me.gbFileName = New System.Windows.Forms.GroupBox()
        Me.btnShowSourceFile = New System.Windows.Forms.Button()
        Me.btnSfoglia = New System.Windows.Forms.Button()
        Me.editFileName = New System.Windows.Forms.TextBox()
        Me.lblFilename = New System.Windows.Forms.Label()
        Me.gbDone = New System.Windows.Forms.GroupBox()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.gbSummary = New System.Windows.Forms.GroupBox()
        Me.editSummary = New System.Windows.Forms.TextBox()
        Me.gbCSVOptions = New System.Windows.Forms.GroupBox()
        Me.lblAvanzate = New System.Windows.Forms.Label()
        Me.btnAvanzate = New System.Windows.Forms.Button()
        Me.gbCSVCurrency = New System.Windows.Forms.GroupBox()
        Me.editCurrencyThousandsSymbol = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.editCurrencyDecimalSymbol = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cboCurrencyNegFormat = New System.Windows.Forms.ComboBox()
        Me.cboCurrencySymbol = New System.Windows.Forms.ComboBox()
        Me.editCurrencyDigits = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboCurrencyPosFormat = New System.Windows.Forms.ComboBox()
        Me.gbCSVDate = New System.Windows.Forms.GroupBox()
        Me.editDateFormat = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.gbCSVNumeric = New System.Windows.Forms.GroupBox()
        Me.editDecimalSymbol = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.editNumberDigits = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cboLeadingZeros = New System.Windows.Forms.ComboBox()
        Me.chkSkipFirstRow = New System.Windows.Forms.CheckBox()
        Me.cboDelimiter = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.gbDriver = New System.Windows.Forms.GroupBox()
        Me.gbNoInternet = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.btnNoInternet = New System.Windows.Forms.Button()
        Me.btnDriverDownload = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.gbListinoOptions = New System.Windows.Forms.GroupBox()
        Me.lblFornitore = New System.Windows.Forms.Label()
        Me.cboFornitore = New System.Windows.Forms.ComboBox()
        Me.cboAggiornaListino = New System.Windows.Forms.ComboBox()
        Me.editNuovoListino = New System.Windows.Forms.TextBox()
        Me.optAggiornaListino = New System.Windows.Forms.RadioButton()
        Me.optNuovoListino = New System.Windows.Forms.RadioButton()
        Me.gbExcelOptions = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.optExcelSelection = New System.Windows.Forms.RadioButton()
        Me.optWorkSheet = New System.Windows.Forms.RadioButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cboExcelWorkSheet = New System.Windows.Forms.ComboBox()
        Me.editExcelSelection = New System.Windows.Forms.TextBox()
        Me.gbPreview = New System.Windows.Forms.GroupBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.viewMapping = New System.Windows.Forms.ListView()
        Me.LanterexColumnHeader = New System.Windows.Forms.ColumnHeader()
        Me.SourceColumnHeader = New System.Windows.Forms.ColumnHeader()
        Me.MandatoryColumnHeader = New System.Windows.Forms.ColumnHeader()
        Me.btnRemoveMapping = New System.Windows.Forms.Button()
        Me.gridPreview = New System.Windows.Forms.DataGridView()
        Me.BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tmrLVScroll = New System.Windows.Forms.Timer(Me.components)
        Me.gbImport = New System.Windows.Forms.GroupBox()
        Me.btnReportExport = New System.Windows.Forms.Button()
        Me.gbConferma = New System.Windows.Forms.GroupBox()
        Me.lblSaveUndo = New System.Windows.Forms.Label()
        Me.btnRejectChanges = New System.Windows.Forms.Button()
        Me.btnUpdateChanges = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.editReport = New System.Windows.Forms.TextBox()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.lblAcquista = New System.Windows.Forms.LinkLabel()
        Me.gbFileFormat.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.gbWhat.SuspendLayout()
        Me.gbHow.SuspendLayout()
        Me.gbFileName.SuspendLayout()
        Me.gbSummary.SuspendLayout()
        Me.gbCSVOptions.SuspendLayout()
        Me.gbCSVCurrency.SuspendLayout()
        CType(Me.editCurrencyDigits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbCSVDate.SuspendLayout()
        Me.gbCSVNumeric.SuspendLayout()
        CType(Me.editNumberDigits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbDriver.SuspendLayout()
        Me.gbNoInternet.SuspendLayout()
        Me.gbListinoOptions.SuspendLayout()
        Me.gbExcelOptions.SuspendLayout()
        Me.gbPreview.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.gridPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbImport.SuspendLayout()
        Me.gbConferma.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbFileFormat
        '
        Me.gbFileFormat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbFileFormat.Controls.Add(Me.optMetel)
        Me.gbFileFormat.Controls.Add(Me.optCsv)
        Me.gbFileFormat.Controls.Add(Me.optXlsx)
        Me.gbFileFormat.Controls.Add(Me.optXls)
        Me.gbFileFormat.Location = New System.Drawing.Point(0, 55)
        Me.gbFileFormat.Name = "gbFileFormat"
        Me.gbFileFormat.Size = New System.Drawing.Size(500, 259)
        Me.gbFileFormat.TabIndex = 1
        Me.gbFileFormat.TabStop = False
        '
        'optMetel
        '
        Me.optMetel.AutoSize = True
        Me.optMetel.Location = New System.Drawing.Point(31, 99)
        Me.optMetel.Name = "optMetel"
        Me.optMetel.Size = New System.Drawing.Size(94, 17)
        Me.optMetel.TabIndex = 3
        Me.optMetel.TabStop = True
        Me.optMetel.Text = "Listino METEL"
        Me.optMetel.UseVisualStyleBackColor = True
        '
        'optCsv
        '
        Me.optCsv.AutoSize = True
        Me.optCsv.Location = New System.Drawing.Point(31, 76)
        Me.optCsv.Name = "optCsv"
        Me.optCsv.Size = New System.Drawing.Size(182, 17)
        Me.optCsv.TabIndex = 2
        Me.optCsv.TabStop = True
        Me.optCsv.Text = "File di testo delimitato (*.txt, *.csv)"
        Me.optCsv.UseVisualStyleBackColor = True
        '
        'optXlsx
        '
        Me.optXlsx.AutoSize = True
        Me.optXlsx.Location = New System.Drawing.Point(31, 53)
        Me.optXlsx.Name = "optXlsx"
        Me.optXlsx.Size = New System.Drawing.Size(221, 17)
        Me.optXlsx.TabIndex = 1
        Me.optXlsx.TabStop = True
        Me.optXlsx.Text = "Microsoft Excel 2007 (*.xlsx, *.xlsm, *.xlsb)"
        Me.optXlsx.UseVisualStyleBackColor = True
        '
        'optXls
        '
        Me.optXls.AutoSize = True
        Me.optXls.Location = New System.Drawing.Point(31, 30)
        Me.optXls.Name = "optXls"
        Me.optXls.Size = New System.Drawing.Size(254, 17)
        Me.optXls.TabIndex = 0
        Me.optXls.TabStop = True
        Me.optXls.Text = "Microsoft Excel  97 o Microsoft Excel 2003 (*.xls)"
        Me.optXls.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.lblSubTitle)
        Me.Panel1.Controls.Add(Me.lblTitle)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(503, 61)
        Me.Panel1.TabIndex = 0
        '
        'lblSubTitle
        '
        Me.lblSubTitle.AutoSize = True
        Me.lblSubTitle.Location = New System.Drawing.Point(28, 39)
        Me.lblSubTitle.Name = "lblSubTitle"
        Me.lblSubTitle.Size = New System.Drawing.Size(275, 13)
        Me.lblSubTitle.TabIndex = 1
        Me.lblSubTitle.Text = "Indicare la destinazione dei dati che si desidera importare"
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 11)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(164, 13)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Cosa di desidera importare?"
        '
        'lblCompany
        '
        Me.lblCompany.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCompany.AutoSize = True
        Me.lblCompany.ForeColor = System.Drawing.Color.DimGray
        Me.lblCompany.Location = New System.Drawing.Point(12, 320)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Size = New System.Drawing.Size(0, 13)
        Me.lblCompany.TabIndex = 2
        '
        'btnPrev
        '
        Me.btnPrev.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrev.Location = New System.Drawing.Point(260, 320)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(75, 23)
        Me.btnPrev.TabIndex = 0
        Me.btnPrev.Text = "< Indietro"
        Me.btnPrev.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.Location = New System.Drawing.Point(335, 320)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 1
        Me.btnNext.Text = "Avanti >"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(418, 320)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Annulla"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'gbWhat
        '
        Me.gbWhat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbWhat.Controls.Add(Me.optListinoFornitori)
        Me.gbWhat.Controls.Add(Me.optFornitori)
        Me.gbWhat.Controls.Add(Me.optListinoClienti)
        Me.gbWhat.Controls.Add(Me.optArticoli)
        Me.gbWhat.Controls.Add(Me.optClienti)
        Me.gbWhat.Location = New System.Drawing.Point(0, 55)
        Me.gbWhat.Name = "gbWhat"
        Me.gbWhat.Size = New System.Drawing.Size(500, 259)
        Me.gbWhat.TabIndex = 4
        Me.gbWhat.TabStop = False
        '
        'optListinoFornitori
        '
        Me.optListinoFornitori.AutoSize = True
        Me.optListinoFornitori.Location = New System.Drawing.Point(31, 122)
        Me.optListinoFornitori.Name = "optListinoFornitori"
        Me.optListinoFornitori.Size = New System.Drawing.Size(137, 17)
        Me.optListinoFornitori.TabIndex = 4
        Me.optListinoFornitori.TabStop = True
        Me.optListinoFornitori.Text = "Listino acquisti (fornitori)"
        Me.optListinoFornitori.UseVisualStyleBackColor = True
        '
        'optFornitori
        '
        Me.optFornitori.AutoSize = True
        Me.optFornitori.Location = New System.Drawing.Point(31, 53)
        Me.optFornitori.Name = "optFornitori"
        Me.optFornitori.Size = New System.Drawing.Size(62, 17)
        Me.optFornitori.TabIndex = 1
        Me.optFornitori.TabStop = True
        Me.optFornitori.Text = "Fornitori"
        Me.optFornitori.UseVisualStyleBackColor = True
        '
        'optListinoClienti
        '
        Me.optListinoClienti.AutoSize = True
        Me.optListinoClienti.Location = New System.Drawing.Point(31, 99)
        Me.optListinoClienti.Name = "optListinoClienti"
        Me.optListinoClienti.Size = New System.Drawing.Size(129, 17)
        Me.optListinoClienti.TabIndex = 3
        Me.optListinoClienti.TabStop = True
        Me.optListinoClienti.Text = "Listino vendite (clienti)"
        Me.optListinoClienti.UseVisualStyleBackColor = True
        '
        'optArticoli
        '
        Me.optArticoli.AutoSize = True
        Me.optArticoli.Location = New System.Drawing.Point(31, 76)
        Me.optArticoli.Name = "optArticoli"
        Me.optArticoli.Size = New System.Drawing.Size(56, 17)
        Me.optArticoli.TabIndex = 2
        Me.optArticoli.TabStop = True
        Me.optArticoli.Text = "Articoli"
        Me.optArticoli.UseVisualStyleBackColor = True
        '
        'optClienti
        '
        Me.optClienti.AutoSize = True
        Me.optClienti.Location = New System.Drawing.Point(31, 30)
        Me.optClienti.Name = "optClienti"
        Me.optClienti.Size = New System.Drawing.Size(53, 17)
        Me.optClienti.TabIndex = 0
        Me.optClienti.TabStop = True
        Me.optClienti.Text = "Clienti"
        Me.optClienti.UseVisualStyleBackColor = True
        '
        'gbHow
        '
        Me.gbHow.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbHow.Controls.Add(Me.lblIdentityField)
        Me.gbHow.Controls.Add(Me.Label4)
        Me.gbHow.Controls.Add(Me.optAggiungi)
        Me.gbHow.Controls.Add(Me.Label3)
        Me.gbHow.Controls.Add(Me.Label2)
        Me.gbHow.Controls.Add(Me.optAggiorna)
        Me.gbHow.Controls.Add(Me.optAggiornaAggiungi)
        Me.gbHow.Location = New System.Drawing.Point(0, 55)
        Me.gbHow.Name = "gbHow"
        Me.gbHow.Size = New System.Drawing.Size(500, 259)
        Me.gbHow.TabIndex = 5
        Me.gbHow.TabStop = False
        '
        'lblIdentityField
        '
        Me.lblIdentityField.Location = New System.Drawing.Point(28, 193)
        Me.lblIdentityField.Name = "lblIdentityField"
        Me.lblIdentityField.Size = New System.Drawing.Size(460, 60)
        Me.lblIdentityField.TabIndex = 6
        Me.lblIdentityField.Text = "Le anagrafiche vengono identificate e distinte in base a PARTITA IVA, CODICE FISC" & _
    "ALE e RAGIONE SOCIALE (in quest'ordine)."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(48, 142)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(191, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Saranno aggiunti gli elementi mancanti."
        '
        'optAggiungi
        '
        Me.optAggiungi.AutoSize = True
        Me.optAggiungi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAggiungi.Location = New System.Drawing.Point(31, 122)
        Me.optAggiungi.Name = "optAggiungi"
        Me.optAggiungi.Size = New System.Drawing.Size(103, 17)
        Me.optAggiungi.TabIndex = 2
        Me.optAggiungi.TabStop = True
        Me.optAggiungi.Text = "Solo aggiunta"
        Me.optAggiungi.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(48, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(311, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Saranno aggiunti gli elmenti mancanti e aggiornati quelli esistenti."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(48, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(212, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Saranno aggiornati gli elementi già esistenti."
        '
        'optAggiorna
        '
        Me.optAggiorna.AutoSize = True
        Me.optAggiorna.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAggiorna.Location = New System.Drawing.Point(31, 76)
        Me.optAggiorna.Name = "optAggiorna"
        Me.optAggiorna.Size = New System.Drawing.Size(137, 17)
        Me.optAggiorna.TabIndex = 1
        Me.optAggiorna.TabStop = True
        Me.optAggiorna.Text = "Solo aggiornamento"
        Me.optAggiorna.UseVisualStyleBackColor = True
        '
        'optAggiornaAggiungi
        '
        Me.optAggiornaAggiungi.AutoSize = True
        Me.optAggiornaAggiungi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAggiornaAggiungi.Location = New System.Drawing.Point(31, 30)
        Me.optAggiornaAggiungi.Name = "optAggiornaAggiungi"
        Me.optAggiornaAggiungi.Size = New System.Drawing.Size(138, 17)
        Me.optAggiornaAggiungi.TabIndex = 0
        Me.optAggiornaAggiungi.TabStop = True
        Me.optAggiornaAggiungi.Text = "Aggiorna e aggiungi"
        Me.optAggiornaAggiungi.UseVisualStyleBackColor = True
        '
        'gbFileName
        '
        Me.gbFileName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbFileName.Controls.Add(Me.btnShowSourceFile)
        Me.gbFileName.Controls.Add(Me.btnSfoglia)
        Me.gbFileName.Controls.Add(Me.editFileName)
        Me.gbFileName.Controls.Add(Me.lblFilename)
        Me.gbFileName.Location = New System.Drawing.Point(0, 55)
        Me.gbFileName.Name = "gbFileName"
        Me.gbFileName.Size = New System.Drawing.Size(500, 259)
        Me.gbFileName.TabIndex = 5
        Me.gbFileName.TabStop = False
        '
        'btnShowSourceFile
        '
        Me.btnShowSourceFile.AutoSize = True
        Me.btnShowSourceFile.Location = New System.Drawing.Point(10, 79)
        Me.btnShowSourceFile.Name = "btnShowSourceFile"
        Me.btnShowSourceFile.Size = New System.Drawing.Size(89, 23)
        Me.btnShowSourceFile.TabIndex = 2
        Me.btnShowSourceFile.Text = "&Apri origine dati"
        Me.btnShowSourceFile.UseVisualStyleBackColor = True
        Me.btnShowSourceFile.Visible = False
        '
        'btnSfoglia
        '
        Me.btnSfoglia.Location = New System.Drawing.Point(418, 38)
        Me.btnSfoglia.Name = "btnSfoglia"
        Me.btnSfoglia.Size = New System.Drawing.Size(75, 23)
        Me.btnSfoglia.TabIndex = 1
        Me.btnSfoglia.Text = "S&foglia"
        Me.btnSfoglia.UseVisualStyleBackColor = True
        '
        'editFileName
        '
        Me.editFileName.Location = New System.Drawing.Point(12, 40)
        Me.editFileName.Name = "editFileName"
        Me.editFileName.Size = New System.Drawing.Size(403, 20)
        Me.editFileName.TabIndex = 0
        '
        'lblFilename
        '
        Me.lblFilename.AutoSize = True
        Me.lblFilename.Location = New System.Drawing.Point(12, 63)
        Me.lblFilename.Name = "lblFilename"
        Me.lblFilename.Size = New System.Drawing.Size(0, 13)
        Me.lblFilename.TabIndex = 0
        '
        'gbDone
        '
        Me.gbDone.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbDone.Location = New System.Drawing.Point(0, 55)
        Me.gbDone.Name = "gbDone"
        Me.gbDone.Size = New System.Drawing.Size(500, 259)
        Me.gbDone.TabIndex = 6
        Me.gbDone.TabStop = False
        '
        'gbSummary
        '
        Me.gbSummary.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbSummary.Controls.Add(Me.editSummary)
        Me.gbSummary.Location = New System.Drawing.Point(0, 55)
        Me.gbSummary.Name = "gbSummary"
        Me.gbSummary.Size = New System.Drawing.Size(500, 259)
        Me.gbSummary.TabIndex = 7
        Me.gbSummary.TabStop = False
        '
        'editSummary
        '
        Me.editSummary.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.editSummary.Location = New System.Drawing.Point(27, 27)
        Me.editSummary.Multiline = True
        Me.editSummary.Name = "editSummary"
        Me.editSummary.ReadOnly = True
        Me.editSummary.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.editSummary.Size = New System.Drawing.Size(447, 215)
        Me.editSummary.TabIndex = 0
        '
        'gbCSVOptions
        '
        Me.gbCSVOptions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbCSVOptions.Controls.Add(Me.lblAvanzate)
        Me.gbCSVOptions.Controls.Add(Me.btnAvanzate)
        Me.gbCSVOptions.Controls.Add(Me.gbCSVCurrency)
        Me.gbCSVOptions.Controls.Add(Me.gbCSVDate)
        Me.gbCSVOptions.Controls.Add(Me.gbCSVNumeric)
        Me.gbCSVOptions.Controls.Add(Me.chkSkipFirstRow)
        Me.gbCSVOptions.Controls.Add(Me.cboDelimiter)
        Me.gbCSVOptions.Controls.Add(Me.Label1)
        Me.gbCSVOptions.Location = New System.Drawing.Point(0, 55)
        Me.gbCSVOptions.Name = "gbCSVOptions"
        Me.gbCSVOptions.Size = New System.Drawing.Size(500, 259)
        Me.gbCSVOptions.TabIndex = 8
        Me.gbCSVOptions.TabStop = False
        '
        'lblAvanzate
        '
        Me.lblAvanzate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAvanzate.Location = New System.Drawing.Point(259, 205)
        Me.lblAvanzate.Name = "lblAvanzate"
        Me.lblAvanzate.Size = New System.Drawing.Size(229, 48)
        Me.lblAvanzate.TabIndex = 22
        Me.lblAvanzate.Text = "Se le opzioni Avanzate non sono indicate verranno usate le impostazioni standard d" & _
    "el Pannello di Controllo di Windows (consigliato)"
        Me.lblAvanzate.Visible = False
        '
        'btnAvanzate
        '
        Me.btnAvanzate.Location = New System.Drawing.Point(134, 73)
        Me.btnAvanzate.Name = "btnAvanzate"
        Me.btnAvanzate.Size = New System.Drawing.Size(75, 23)
        Me.btnAvanzate.TabIndex = 21
        Me.btnAvanzate.Text = "A&vanzate"
        Me.btnAvanzate.UseVisualStyleBackColor = True
        '
        'gbCSVCurrency
        '
        Me.gbCSVCurrency.Controls.Add(Me.editCurrencyThousandsSymbol)
        Me.gbCSVCurrency.Controls.Add(Me.Label13)
        Me.gbCSVCurrency.Controls.Add(Me.editCurrencyDecimalSymbol)
        Me.gbCSVCurrency.Controls.Add(Me.Label11)
        Me.gbCSVCurrency.Controls.Add(Me.Label12)
        Me.gbCSVCurrency.Controls.Add(Me.cboCurrencyNegFormat)
        Me.gbCSVCurrency.Controls.Add(Me.cboCurrencySymbol)
        Me.gbCSVCurrency.Controls.Add(Me.editCurrencyDigits)
        Me.gbCSVCurrency.Controls.Add(Me.Label8)
        Me.gbCSVCurrency.Controls.Add(Me.Label10)
        Me.gbCSVCurrency.Controls.Add(Me.Label9)
        Me.gbCSVCurrency.Controls.Add(Me.cboCurrencyPosFormat)
        Me.gbCSVCurrency.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCSVCurrency.Location = New System.Drawing.Point(258, 19)
        Me.gbCSVCurrency.Name = "gbCSVCurrency"
        Me.gbCSVCurrency.Size = New System.Drawing.Size(230, 183)
        Me.gbCSVCurrency.TabIndex = 2
        Me.gbCSVCurrency.TabStop = False
        Me.gbCSVCurrency.Text = "Importi in valuta"
        Me.gbCSVCurrency.Visible = False
        '
        'editCurrencyThousandsSymbol
        '
        Me.editCurrencyThousandsSymbol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCurrencyThousandsSymbol.Location = New System.Drawing.Point(119, 124)
        Me.editCurrencyThousandsSymbol.MaxLength = 1
        Me.editCurrencyThousandsSymbol.Name = "editCurrencyThousandsSymbol"
        Me.editCurrencyThousandsSymbol.Size = New System.Drawing.Size(42, 20)
        Me.editCurrencyThousandsSymbol.TabIndex = 4
        Me.editCurrencyThousandsSymbol.Text = "."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 127)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 13)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "Carattere migliaia:"
        '
        'editCurrencyDecimalSymbol
        '
        Me.editCurrencyDecimalSymbol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCurrencyDecimalSymbol.Location = New System.Drawing.Point(119, 98)
        Me.editCurrencyDecimalSymbol.MaxLength = 1
        Me.editCurrencyDecimalSymbol.Name = "editCurrencyDecimalSymbol"
        Me.editCurrencyDecimalSymbol.Size = New System.Drawing.Size(42, 20)
        Me.editCurrencyDecimalSymbol.TabIndex = 3
        Me.editCurrencyDecimalSymbol.Text = ","
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 153)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(84, 13)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Valuta negativa:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 101)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(98, 13)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Carattere decimale:"
        '
        'cboCurrencyNegFormat
        '
        Me.cboCurrencyNegFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrencyNegFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCurrencyNegFormat.FormattingEnabled = True
        Me.cboCurrencyNegFormat.Items.AddRange(New Object() {"", "($1)", "–$1", "$–1", "$1–", "(1$)", "–1$", "1–$", "1$–", "–1 $", "–$ 1", "1 $–", "$ 1–", "$ –1", "1– $", "($ 1)", "(1 $)"})
        Me.cboCurrencyNegFormat.Location = New System.Drawing.Point(119, 150)
        Me.cboCurrencyNegFormat.Name = "cboCurrencyNegFormat"
        Me.cboCurrencyNegFormat.Size = New System.Drawing.Size(93, 21)
        Me.cboCurrencyNegFormat.TabIndex = 5
        '
        'cboCurrencySymbol
        '
        Me.cboCurrencySymbol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCurrencySymbol.FormattingEnabled = True
        Me.cboCurrencySymbol.Items.AddRange(New Object() {"€", "$"})
        Me.cboCurrencySymbol.Location = New System.Drawing.Point(119, 18)
        Me.cboCurrencySymbol.Name = "cboCurrencySymbol"
        Me.cboCurrencySymbol.Size = New System.Drawing.Size(93, 21)
        Me.cboCurrencySymbol.TabIndex = 0
        '
        'editCurrencyDigits
        '
        Me.editCurrencyDigits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCurrencyDigits.Location = New System.Drawing.Point(119, 72)
        Me.editCurrencyDigits.Name = "editCurrencyDigits"
        Me.editCurrencyDigits.Size = New System.Drawing.Size(42, 20)
        Me.editCurrencyDigits.TabIndex = 2
        Me.editCurrencyDigits.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Simbolo valuta:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 74)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 13)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Decimali valuta:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Posizione valuta:"
        '
        'cboCurrencyPosFormat
        '
        Me.cboCurrencyPosFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrencyPosFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCurrencyPosFormat.FormattingEnabled = True
        Me.cboCurrencyPosFormat.Items.AddRange(New Object() {"", "$1", "1$", "$ 1", "1 $"})
        Me.cboCurrencyPosFormat.Location = New System.Drawing.Point(119, 45)
        Me.cboCurrencyPosFormat.Name = "cboCurrencyPosFormat"
        Me.cboCurrencyPosFormat.Size = New System.Drawing.Size(93, 21)
        Me.cboCurrencyPosFormat.TabIndex = 1
        '
        'gbCSVDate
        '
        Me.gbCSVDate.Controls.Add(Me.editDateFormat)
        Me.gbCSVDate.Controls.Add(Me.Label5)
        Me.gbCSVDate.Controls.Add(Me.Label7)
        Me.gbCSVDate.Controls.Add(Me.ComboBox1)
        Me.gbCSVDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCSVDate.Location = New System.Drawing.Point(15, 206)
        Me.gbCSVDate.Name = "gbCSVDate"
        Me.gbCSVDate.Size = New System.Drawing.Size(230, 47)
        Me.gbCSVDate.TabIndex = 1
        Me.gbCSVDate.TabStop = False
        Me.gbCSVDate.Text = "Formato date"
        Me.gbCSVDate.Visible = False
        '
        'editDateFormat
        '
        Me.editDateFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editDateFormat.Location = New System.Drawing.Point(119, 19)
        Me.editDateFormat.Name = "editDateFormat"
        Me.editDateFormat.Size = New System.Drawing.Size(93, 20)
        Me.editDateFormat.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Data/Ora:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 75)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(108, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Valori prossimi a zero:"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"$1", "1$", "$ 1", "1 $"})
        Me.ComboBox1.Location = New System.Drawing.Point(119, 72)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(93, 21)
        Me.ComboBox1.TabIndex = 1
        '
        'gbCSVNumeric
        '
        Me.gbCSVNumeric.Controls.Add(Me.editDecimalSymbol)
        Me.gbCSVNumeric.Controls.Add(Me.Label16)
        Me.gbCSVNumeric.Controls.Add(Me.editNumberDigits)
        Me.gbCSVNumeric.Controls.Add(Me.Label18)
        Me.gbCSVNumeric.Controls.Add(Me.Label19)
        Me.gbCSVNumeric.Controls.Add(Me.cboLeadingZeros)
        Me.gbCSVNumeric.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCSVNumeric.Location = New System.Drawing.Point(15, 97)
        Me.gbCSVNumeric.Name = "gbCSVNumeric"
        Me.gbCSVNumeric.Size = New System.Drawing.Size(230, 105)
        Me.gbCSVNumeric.TabIndex = 0
        Me.gbCSVNumeric.TabStop = False
        Me.gbCSVNumeric.Text = "Importi numerici"
        Me.gbCSVNumeric.Visible = False
        '
        'editDecimalSymbol
        '
        Me.editDecimalSymbol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editDecimalSymbol.Location = New System.Drawing.Point(119, 46)
        Me.editDecimalSymbol.MaxLength = 1
        Me.editDecimalSymbol.Name = "editDecimalSymbol"
        Me.editDecimalSymbol.Size = New System.Drawing.Size(42, 20)
        Me.editDecimalSymbol.TabIndex = 1
        Me.editDecimalSymbol.Text = ","
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 49)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(98, 13)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "Carattere decimale:"
        '
        'editNumberDigits
        '
        Me.editNumberDigits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNumberDigits.Location = New System.Drawing.Point(119, 20)
        Me.editNumberDigits.Name = "editNumberDigits"
        Me.editNumberDigits.Size = New System.Drawing.Size(42, 20)
        Me.editNumberDigits.TabIndex = 0
        Me.editNumberDigits.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 22)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(72, 13)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "Cifre decimali:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 75)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(108, 13)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "Valori prossimi a zero:"
        '
        'cboLeadingZeros
        '
        Me.cboLeadingZeros.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLeadingZeros.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLeadingZeros.FormattingEnabled = True
        Me.cboLeadingZeros.Items.AddRange(New Object() {"", "0,1 e/o -0,1", ",1 e/o -,1"})
        Me.cboLeadingZeros.Location = New System.Drawing.Point(119, 72)
        Me.cboLeadingZeros.Name = "cboLeadingZeros"
        Me.cboLeadingZeros.Size = New System.Drawing.Size(93, 21)
        Me.cboLeadingZeros.TabIndex = 2
        '
        'chkSkipFirstRow
        '
        Me.chkSkipFirstRow.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSkipFirstRow.Checked = True
        Me.chkSkipFirstRow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSkipFirstRow.Location = New System.Drawing.Point(12, 46)
        Me.chkSkipFirstRow.Name = "chkSkipFirstRow"
        Me.chkSkipFirstRow.Size = New System.Drawing.Size(137, 24)
        Me.chkSkipFirstRow.TabIndex = 2
        Me.chkSkipFirstRow.Text = "Escludi la prima riga"
        Me.chkSkipFirstRow.UseVisualStyleBackColor = True
        '
        'cboDelimiter
        '
        Me.cboDelimiter.FormattingEnabled = True
        Me.cboDelimiter.Items.AddRange(New Object() {",", ";", "{tabulatore}", "{spazio}"})
        Me.cboDelimiter.Location = New System.Drawing.Point(134, 21)
        Me.cboDelimiter.Name = "cboDelimiter"
        Me.cboDelimiter.Size = New System.Drawing.Size(70, 21)
        Me.cboDelimiter.TabIndex = 1
        Me.cboDelimiter.Text = ","
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Delimitatore campo:"
        '
        'gbDriver
        '
        Me.gbDriver.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbDriver.Controls.Add(Me.gbNoInternet)
        Me.gbDriver.Controls.Add(Me.btnNoInternet)
        Me.gbDriver.Controls.Add(Me.btnDriverDownload)
        Me.gbDriver.Controls.Add(Me.Label6)
        Me.gbDriver.Location = New System.Drawing.Point(0, 55)
        Me.gbDriver.Name = "gbDriver"
        Me.gbDriver.Size = New System.Drawing.Size(500, 259)
        Me.gbDriver.TabIndex = 6
        Me.gbDriver.TabStop = False
        '
        'gbNoInternet
        '
        Me.gbNoInternet.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbNoInternet.Controls.Add(Me.Label24)
        Me.gbNoInternet.Controls.Add(Me.Label23)
        Me.gbNoInternet.Controls.Add(Me.Label22)
        Me.gbNoInternet.Controls.Add(Me.Label21)
        Me.gbNoInternet.Controls.Add(Me.LinkLabel2)
        Me.gbNoInternet.Controls.Add(Me.Label20)
        Me.gbNoInternet.Controls.Add(Me.LinkLabel1)
        Me.gbNoInternet.Controls.Add(Me.Label17)
        Me.gbNoInternet.Controls.Add(Me.Label15)
        Me.gbNoInternet.Location = New System.Drawing.Point(12, 108)
        Me.gbNoInternet.Name = "gbNoInternet"
        Me.gbNoInternet.Size = New System.Drawing.Size(476, 142)
        Me.gbNoInternet.TabIndex = 5
        Me.gbNoInternet.TabStop = False
        Me.gbNoInternet.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(35, 124)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(27, 13)
        Me.Label24.TabIndex = 21
        Me.Label24.Text = "Fax:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(118, 107)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(70, 13)
        Me.Label23.TabIndex = 20
        Me.Label23.Text = "0123-456789"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(118, 124)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(76, 13)
        Me.Label22.TabIndex = 19
        Me.Label22.Text = "0123-4567890"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(35, 107)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 13)
        Me.Label21.TabIndex = 18
        Me.Label21.Text = "Telefono:"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(118, 88)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(168, 13)
        Me.LinkLabel2.TabIndex = 17
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "assistenza@software.example"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(35, 88)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(35, 13)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "Email:"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(118, 71)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(203, 13)
        Me.LinkLabel1.TabIndex = 15
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.software.example/download"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(35, 71)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(81, 13)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "Area download:"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(9, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(461, 55)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = resources.GetString("Label15.Text")
        '
        'btnNoInternet
        '
        Me.btnNoInternet.AutoSize = True
        Me.btnNoInternet.Location = New System.Drawing.Point(15, 79)
        Me.btnNoInternet.Name = "btnNoInternet"
        Me.btnNoInternet.Size = New System.Drawing.Size(219, 23)
        Me.btnNoInternet.TabIndex = 4
        Me.btnNoInternet.Text = "Non dispongo di una connessione Internet"
        Me.btnNoInternet.UseVisualStyleBackColor = True
        '
        'btnDriverDownload
        '
        Me.btnDriverDownload.AutoSize = True
        Me.btnDriverDownload.Location = New System.Drawing.Point(15, 53)
        Me.btnDriverDownload.Name = "btnDriverDownload"
        Me.btnDriverDownload.Size = New System.Drawing.Size(219, 23)
        Me.btnDriverDownload.TabIndex = 2
        Me.btnDriverDownload.Text = "Installa gli Strumenti Accessori"
        Me.btnDriverDownload.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(473, 26)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Su questo computer non è installato il componente 'Lanterex Importa | Strumenti Acce" & _
    "ssori'." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Premere il pulsante per" & _
    " scaricare da internet gli Strumenti Accessori e installarli."
        '
        'gbListinoOptions
        '
        Me.gbListinoOptions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbListinoOptions.Controls.Add(Me.lblFornitore)
        Me.gbListinoOptions.Controls.Add(Me.cboFornitore)
        Me.gbListinoOptions.Controls.Add(Me.cboAggiornaListino)
        Me.gbListinoOptions.Controls.Add(Me.editNuovoListino)
        Me.gbListinoOptions.Controls.Add(Me.optAggiornaListino)
        Me.gbListinoOptions.Controls.Add(Me.optNuovoListino)
        Me.gbListinoOptions.Location = New System.Drawing.Point(0, 55)
        Me.gbListinoOptions.Name = "gbListinoOptions"
        Me.gbListinoOptions.Size = New System.Drawing.Size(500, 259)
        Me.gbListinoOptions.TabIndex = 9
        Me.gbListinoOptions.TabStop = False
        '
        'lblFornitore
        '
        Me.lblFornitore.AutoSize = True
        Me.lblFornitore.Location = New System.Drawing.Point(28, 81)
        Me.lblFornitore.Name = "lblFornitore"
        Me.lblFornitore.Size = New System.Drawing.Size(51, 13)
        Me.lblFornitore.TabIndex = 5
        Me.lblFornitore.Text = "Fornitore:"
        Me.lblFornitore.Visible = False
        '
        'cboFornitore
        '
        Me.cboFornitore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFornitore.FormattingEnabled = True
        Me.cboFornitore.Location = New System.Drawing.Point(136, 80)
        Me.cboFornitore.Name = "cboFornitore"
        Me.cboFornitore.Size = New System.Drawing.Size(212, 21)
        Me.cboFornitore.TabIndex = 4
        Me.cboFornitore.Visible = False
        '
        'cboAggiornaListino
        '
        Me.cboAggiornaListino.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAggiornaListino.FormattingEnabled = True
        Me.cboAggiornaListino.Location = New System.Drawing.Point(136, 26)
        Me.cboAggiornaListino.Name = "cboAggiornaListino"
        Me.cboAggiornaListino.Size = New System.Drawing.Size(212, 21)
        Me.cboAggiornaListino.TabIndex = 1
        '
        'editNuovoListino
        '
        Me.editNuovoListino.Location = New System.Drawing.Point(136, 53)
        Me.editNuovoListino.Name = "editNuovoListino"
        Me.editNuovoListino.Size = New System.Drawing.Size(212, 20)
        Me.editNuovoListino.TabIndex = 3
        '
        'optAggiornaListino
        '
        Me.optAggiornaListino.AutoSize = True
        Me.optAggiornaListino.Location = New System.Drawing.Point(31, 27)
        Me.optAggiornaListino.Name = "optAggiornaListino"
        Me.optAggiornaListino.Size = New System.Drawing.Size(99, 17)
        Me.optAggiornaListino.TabIndex = 0
        Me.optAggiornaListino.TabStop = True
        Me.optAggiornaListino.Text = "Aggiorna listino:"
        Me.optAggiornaListino.UseVisualStyleBackColor = True
        '
        'optNuovoListino
        '
        Me.optNuovoListino.AutoSize = True
        Me.optNuovoListino.Location = New System.Drawing.Point(31, 54)
        Me.optNuovoListino.Name = "optNuovoListino"
        Me.optNuovoListino.Size = New System.Drawing.Size(89, 17)
        Me.optNuovoListino.TabIndex = 2
        Me.optNuovoListino.TabStop = True
        Me.optNuovoListino.Text = "Nuovo listino:"
        Me.optNuovoListino.UseVisualStyleBackColor = True
        '
        'gbExcelOptions
        '
        Me.gbExcelOptions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbExcelOptions.Controls.Add(Me.Label25)
        Me.gbExcelOptions.Controls.Add(Me.optExcelSelection)
        Me.gbExcelOptions.Controls.Add(Me.optWorkSheet)
        Me.gbExcelOptions.Controls.Add(Me.Label14)
        Me.gbExcelOptions.Controls.Add(Me.cboExcelWorkSheet)
        Me.gbExcelOptions.Controls.Add(Me.editExcelSelection)
        Me.gbExcelOptions.Location = New System.Drawing.Point(0, 55)
        Me.gbExcelOptions.Name = "gbExcelOptions"
        Me.gbExcelOptions.Size = New System.Drawing.Size(500, 259)
        Me.gbExcelOptions.TabIndex = 10
        Me.gbExcelOptions.TabStop = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(326, 79)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(64, 13)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "(es: A1:F20)"
        '
        'optExcelSelection
        '
        Me.optExcelSelection.AutoSize = True
        Me.optExcelSelection.Location = New System.Drawing.Point(24, 77)
        Me.optExcelSelection.Name = "optExcelSelection"
        Me.optExcelSelection.Size = New System.Drawing.Size(153, 17)
        Me.optExcelSelection.TabIndex = 2
        Me.optExcelSelection.TabStop = True
        Me.optExcelSelection.Text = "Importa solo l'area indicata:"
        Me.optExcelSelection.UseVisualStyleBackColor = True
        '
        'optWorkSheet
        '
        Me.optWorkSheet.AutoSize = True
        Me.optWorkSheet.Location = New System.Drawing.Point(24, 54)
        Me.optWorkSheet.Name = "optWorkSheet"
        Me.optWorkSheet.Size = New System.Drawing.Size(220, 17)
        Me.optWorkSheet.TabIndex = 1
        Me.optWorkSheet.TabStop = True
        Me.optWorkSheet.Text = "Importa l'intero foglio di lavoro selezionato"
        Me.optWorkSheet.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(21, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(81, 13)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Foglio di lavoro:"
        '
        'cboExcelWorkSheet
        '
        Me.cboExcelWorkSheet.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboExcelWorkSheet.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboExcelWorkSheet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExcelWorkSheet.FormattingEnabled = True
        Me.cboExcelWorkSheet.Location = New System.Drawing.Point(108, 19)
        Me.cboExcelWorkSheet.Name = "cboExcelWorkSheet"
        Me.cboExcelWorkSheet.Size = New System.Drawing.Size(212, 21)
        Me.cboExcelWorkSheet.Sorted = True
        Me.cboExcelWorkSheet.TabIndex = 0
        '
        'editExcelSelection
        '
        Me.editExcelSelection.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.editExcelSelection.Location = New System.Drawing.Point(180, 76)
        Me.editExcelSelection.Name = "editExcelSelection"
        Me.editExcelSelection.Size = New System.Drawing.Size(140, 20)
        Me.editExcelSelection.TabIndex = 3
        '
        'gbPreview
        '
        Me.gbPreview.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbPreview.Controls.Add(Me.SplitContainer1)
        Me.gbPreview.Location = New System.Drawing.Point(0, 55)
        Me.gbPreview.Name = "gbPreview"
        Me.gbPreview.Size = New System.Drawing.Size(500, 259)
        Me.gbPreview.TabIndex = 11
        Me.gbPreview.TabStop = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 16)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.viewMapping)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnRemoveMapping)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.gridPreview)
        Me.SplitContainer1.Size = New System.Drawing.Size(494, 240)
        Me.SplitContainer1.SplitterDistance = 112
        Me.SplitContainer1.TabIndex = 3
        '
        'viewMapping
        '
        Me.viewMapping.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.viewMapping.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.LanterexColumnHeader, Me.SourceColumnHeader, Me.MandatoryColumnHeader})
        Me.viewMapping.FullRowSelect = True
        Me.viewMapping.GridLines = True
        Me.viewMapping.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.viewMapping.HideSelection = False
        Me.viewMapping.Location = New System.Drawing.Point(0, 0)
        Me.viewMapping.MultiSelect = False
        Me.viewMapping.Name = "viewMapping"
        Me.viewMapping.Size = New System.Drawing.Size(387, 112)
        Me.viewMapping.TabIndex = 0
        Me.viewMapping.UseCompatibleStateImageBehavior = False
        Me.viewMapping.View = System.Windows.Forms.View.Details
        '
        'LanterexColumnHeader
        '
        Me.LanterexColumnHeader.Text = "Destinazione (Lanterex)"
        Me.LanterexColumnHeader.Width = 120
        '
        'SourceColumnHeader
        '
        Me.SourceColumnHeader.Text = "Sorgente Dati"
        Me.SourceColumnHeader.Width = 120
        '
        'MandatoryColumnHeader
        '
        Me.MandatoryColumnHeader.Text = "Necessità"
        Me.MandatoryColumnHeader.Width = 140
        '
        'btnRemoveMapping
        '
        Me.btnRemoveMapping.Enabled = False
        Me.btnRemoveMapping.Location = New System.Drawing.Point(390, 3)
        Me.btnRemoveMapping.Name = "btnRemoveMapping"
        Me.btnRemoveMapping.Size = New System.Drawing.Size(81, 23)
        Me.btnRemoveMapping.TabIndex = 1
        Me.btnRemoveMapping.TabStop = False
        Me.btnRemoveMapping.Text = "&Dissocia"
        Me.btnRemoveMapping.UseVisualStyleBackColor = True
        '
        'gridPreview
        '
        Me.gridPreview.AllowDrop = True
        Me.gridPreview.AllowUserToAddRows = False
        Me.gridPreview.AllowUserToDeleteRows = False
        Me.gridPreview.AllowUserToResizeRows = False
        Me.gridPreview.AutoGenerateColumns = False
        Me.gridPreview.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.gridPreview.DataSource = Me.BindingSource
        Me.gridPreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridPreview.Location = New System.Drawing.Point(0, 0)
        Me.gridPreview.Name = "gridPreview"
        Me.gridPreview.ReadOnly = True
        Me.gridPreview.RowHeadersVisible = False
        Me.gridPreview.Size = New System.Drawing.Size(494, 124)
        Me.gridPreview.TabIndex = 2
        '
        'tmrLVScroll
        '
        Me.tmrLVScroll.Interval = 250
        '
        'gbImport
        '
        Me.gbImport.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbImport.Controls.Add(Me.btnReportExport)
        Me.gbImport.Controls.Add(Me.gbConferma)
        Me.gbImport.Controls.Add(Me.editReport)
        Me.gbImport.Controls.Add(Me.ProgressBar)
        Me.gbImport.Location = New System.Drawing.Point(0, 55)
        Me.gbImport.Name = "gbImport"
        Me.gbImport.Size = New System.Drawing.Size(500, 259)
        Me.gbImport.TabIndex = 7
        Me.gbImport.TabStop = False
        '
        'btnReportExport
        '
        Me.btnReportExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReportExport.AutoSize = True
        Me.btnReportExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReportExport.Location = New System.Drawing.Point(357, 148)
        Me.btnReportExport.Name = "btnReportExport"
        Me.btnReportExport.Size = New System.Drawing.Size(125, 23)
        Me.btnReportExport.TabIndex = 0
        Me.btnReportExport.Text = "Esporta il rapporto"
        Me.btnReportExport.UseVisualStyleBackColor = True
        Me.btnReportExport.Visible = False
        '
        'gbConferma
        '
        Me.gbConferma.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gbConferma.Controls.Add(Me.lblSaveUndo)
        Me.gbConferma.Controls.Add(Me.btnRejectChanges)
        Me.gbConferma.Controls.Add(Me.btnUpdateChanges)
        Me.gbConferma.Controls.Add(Me.Label26)
        Me.gbConferma.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbConferma.Location = New System.Drawing.Point(14, 177)
        Me.gbConferma.Name = "gbConferma"
        Me.gbConferma.Size = New System.Drawing.Size(467, 72)
        Me.gbConferma.TabIndex = 1
        Me.gbConferma.TabStop = False
        Me.gbConferma.Text = "Salva dati importati"
        Me.gbConferma.Visible = False
        '
        'lblSaveUndo
        '
        Me.lblSaveUndo.AutoSize = True
        Me.lblSaveUndo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveUndo.ForeColor = System.Drawing.Color.Firebrick
        Me.lblSaveUndo.Location = New System.Drawing.Point(295, 45)
        Me.lblSaveUndo.Name = "lblSaveUndo"
        Me.lblSaveUndo.Size = New System.Drawing.Size(0, 13)
        Me.lblSaveUndo.TabIndex = 2
        '
        'btnRejectChanges
        '
        Me.btnRejectChanges.AutoSize = True
        Me.btnRejectChanges.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRejectChanges.Location = New System.Drawing.Point(164, 40)
        Me.btnRejectChanges.Name = "btnRejectChanges"
        Me.btnRejectChanges.Size = New System.Drawing.Size(125, 23)
        Me.btnRejectChanges.TabIndex = 1
        Me.btnRejectChanges.Text = "Annulla importazione"
        Me.btnRejectChanges.UseVisualStyleBackColor = True
        '
        'btnUpdateChanges
        '
        Me.btnUpdateChanges.AutoSize = True
        Me.btnUpdateChanges.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateChanges.Location = New System.Drawing.Point(6, 40)
        Me.btnUpdateChanges.Name = "btnUpdateChanges"
        Me.btnUpdateChanges.Size = New System.Drawing.Size(152, 23)
        Me.btnUpdateChanges.TabIndex = 0
        Me.btnUpdateChanges.Text = "&Salva dati importati  in Lanterex"
        Me.btnUpdateChanges.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(3, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(373, 13)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Premi il pulsante Conferma per salvare definitivamente i dati importati in Lanterex."
        '
        'editReport
        '
        Me.editReport.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.editReport.Location = New System.Drawing.Point(15, 47)
        Me.editReport.Multiline = True
        Me.editReport.Name = "editReport"
        Me.editReport.ReadOnly = True
        Me.editReport.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.editReport.Size = New System.Drawing.Size(467, 96)
        Me.editReport.TabIndex = 1
        '
        'ProgressBar
        '
        Me.ProgressBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar.Location = New System.Drawing.Point(10, 19)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(478, 23)
        Me.ProgressBar.TabIndex = 0
        '
        'lblAcquista
        '
        Me.lblAcquista.AutoSize = True
        Me.lblAcquista.Location = New System.Drawing.Point(12, 334)
        Me.lblAcquista.Name = "lblAcquista"
        Me.lblAcquista.Size = New System.Drawing.Size(129, 13)
        Me.lblAcquista.TabIndex = 12
        Me.lblAcquista.TabStop = True
        Me.lblAcquista.Text = "Acquista LanterexIMPORTA"
        '
        'ImportWizard
        '
        Me.AcceptButton = Me.btnNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(500, 355)
        Me.Controls.Add(Me.gbPreview)
        Me.Controls.Add(Me.gbImport)
        Me.Controls.Add(Me.gbDone)
        Me.Controls.Add(Me.gbCSVOptions)
        Me.Controls.Add(Me.lblAcquista)
        Me.Controls.Add(Me.gbListinoOptions)
        Me.Controls.Add(Me.gbWhat)
        Me.Controls.Add(Me.gbHow)
        Me.Controls.Add(Me.gbSummary)
        Me.Controls.Add(Me.gbFileName)
        Me.Controls.Add(Me.gbExcelOptions)
        Me.Controls.Add(Me.gbDriver)
        Me.Controls.Add(Me.gbFileFormat)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.lblCompany)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(516, 391)
        Me.Name = "ImportWizard"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Importa Dati"
        Me.gbFileFormat.ResumeLayout(False)
        Me.gbFileFormat.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.gbWhat.ResumeLayout(False)
        Me.gbWhat.PerformLayout()
        Me.gbHow.ResumeLayout(False)
        Me.gbHow.PerformLayout()
        Me.gbFileName.ResumeLayout(False)
        Me.gbFileName.PerformLayout()
        Me.gbSummary.ResumeLayout(False)
        Me.gbSummary.PerformLayout()
        Me.gbCSVOptions.ResumeLayout(False)
        Me.gbCSVOptions.PerformLayout()
        Me.gbCSVCurrency.ResumeLayout(False)
        Me.gbCSVCurrency.PerformLayout()
        CType(Me.editCurrencyDigits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbCSVDate.ResumeLayout(False)
        Me.gbCSVDate.PerformLayout()
        Me.gbCSVNumeric.ResumeLayout(False)
        Me.gbCSVNumeric.PerformLayout()
        CType(Me.editNumberDigits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbDriver.ResumeLayout(False)
        Me.gbDriver.PerformLayout()
        Me.gbNoInternet.ResumeLayout(False)
        Me.gbNoInternet.PerformLayout()
        Me.gbListinoOptions.ResumeLayout(False)
        Me.gbListinoOptions.PerformLayout()
        Me.gbExcelOptions.ResumeLayout(False)
        Me.gbExcelOptions.PerformLayout()
        Me.gbPreview.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.gridPreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbImport.ResumeLayout(False)
        Me.gbImport.PerformLayout()
        Me.gbConferma.ResumeLayout(False)
        Me.gbConferma.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbFileFormat As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblSubTitle As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblCompany As System.Windows.Forms.Label
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents optMetel As System.Windows.Forms.RadioButton
    Friend WithEvents optCsv As System.Windows.Forms.RadioButton
    Friend WithEvents optXlsx As System.Windows.Forms.RadioButton
    Friend WithEvents optXls As System.Windows.Forms.RadioButton
    Friend WithEvents gbWhat As System.Windows.Forms.GroupBox
    Friend WithEvents gbHow As System.Windows.Forms.GroupBox
    Friend WithEvents optAggiorna As System.Windows.Forms.RadioButton
    Friend WithEvents optAggiornaAggiungi As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents optAggiungi As System.Windows.Forms.RadioButton
    Friend WithEvents optListinoClienti As System.Windows.Forms.RadioButton
    Friend WithEvents optArticoli As System.Windows.Forms.RadioButton
    Friend WithEvents optClienti As System.Windows.Forms.RadioButton
    Friend WithEvents gbFileName As System.Windows.Forms.GroupBox
    Friend WithEvents btnSfoglia As System.Windows.Forms.Button
    Friend WithEvents editFileName As System.Windows.Forms.TextBox
    Friend WithEvents lblFilename As System.Windows.Forms.Label
    Friend WithEvents gbDone As System.Windows.Forms.GroupBox
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents gbSummary As System.Windows.Forms.GroupBox
    Friend WithEvents editSummary As System.Windows.Forms.TextBox
    Friend WithEvents gbCSVOptions As System.Windows.Forms.GroupBox
    Friend WithEvents cboDelimiter As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkSkipFirstRow As System.Windows.Forms.CheckBox
    Friend WithEvents gbCSVCurrency As System.Windows.Forms.GroupBox
    Friend WithEvents editCurrencyThousandsSymbol As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents editCurrencyDecimalSymbol As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cboCurrencyNegFormat As System.Windows.Forms.ComboBox
    Friend WithEvents cboCurrencySymbol As System.Windows.Forms.ComboBox
    Friend WithEvents editCurrencyDigits As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cboCurrencyPosFormat As System.Windows.Forms.ComboBox
    Friend WithEvents gbCSVDate As System.Windows.Forms.GroupBox
    Friend WithEvents editDateFormat As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents gbCSVNumeric As System.Windows.Forms.GroupBox
    Friend WithEvents editDecimalSymbol As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents editNumberDigits As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cboLeadingZeros As System.Windows.Forms.ComboBox
    Friend WithEvents btnAvanzate As System.Windows.Forms.Button
    Friend WithEvents lblAvanzate As System.Windows.Forms.Label
    Friend WithEvents optFornitori As System.Windows.Forms.RadioButton
    Friend WithEvents lblIdentityField As System.Windows.Forms.Label
    Friend WithEvents gbDriver As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnDriverDownload As System.Windows.Forms.Button
    Friend WithEvents btnNoInternet As System.Windows.Forms.Button
    Friend WithEvents gbNoInternet As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents gbListinoOptions As System.Windows.Forms.GroupBox
    Friend WithEvents cboAggiornaListino As System.Windows.Forms.ComboBox
    Friend WithEvents editNuovoListino As System.Windows.Forms.TextBox
    Friend WithEvents optAggiornaListino As System.Windows.Forms.RadioButton
    Friend WithEvents optNuovoListino As System.Windows.Forms.RadioButton
    Friend WithEvents gbExcelOptions As System.Windows.Forms.GroupBox
    Friend WithEvents cboExcelWorkSheet As System.Windows.Forms.ComboBox
    Friend WithEvents editExcelSelection As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents optExcelSelection As System.Windows.Forms.RadioButton
    Friend WithEvents optWorkSheet As System.Windows.Forms.RadioButton
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents btnShowSourceFile As System.Windows.Forms.Button
    Friend WithEvents gbPreview As System.Windows.Forms.GroupBox
    Friend WithEvents gridPreview As System.Windows.Forms.DataGridView
    Friend WithEvents BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnRemoveMapping As System.Windows.Forms.Button
    Friend WithEvents viewMapping As System.Windows.Forms.ListView
    Friend WithEvents LanterexColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents SourceColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents tmrLVScroll As System.Windows.Forms.Timer
    Friend WithEvents MandatoryColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents gbImport As System.Windows.Forms.GroupBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents editReport As System.Windows.Forms.TextBox
    Friend WithEvents gbConferma As System.Windows.Forms.GroupBox
    Friend WithEvents btnRejectChanges As System.Windows.Forms.Button
    Friend WithEvents btnUpdateChanges As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents btnReportExport As System.Windows.Forms.Button
    Friend WithEvents optListinoFornitori As System.Windows.Forms.RadioButton
    Friend WithEvents lblFornitore As System.Windows.Forms.Label
    Friend WithEvents cboFornitore As System.Windows.Forms.ComboBox
    Friend WithEvents lblAcquista As System.Windows.Forms.LinkLabel
    Friend WithEvents lblSaveUndo As System.Windows.Forms.Label

End Class
