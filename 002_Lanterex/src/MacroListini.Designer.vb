<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MacroListini
    Inherits Lanterex.Forms.GenericForm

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
        Dim UIComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem12 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem13 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem14 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem15 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.tabMacro = New Janus.Windows.UI.Tab.UITab()
        Me.tabAggiungi = New Janus.Windows.UI.Tab.UITabPage()
        Me.btnImporta = New Janus.Windows.EditControls.UIButton()
        Me.lblTipo = New System.Windows.Forms.Label()
        Me.cboTipologia = New Janus.Windows.EditControls.UIComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboAggiungi = New Janus.Windows.EditControls.UIComboBox()
        Me.tabModifica = New Janus.Windows.UI.Tab.UITabPage()
        Me.btnApplica = New Janus.Windows.EditControls.UIButton()
        Me.rbDi = New Janus.Windows.EditControls.UIRadioButton()
        Me.rbDel = New Janus.Windows.EditControls.UIRadioButton()
        Me.editImporto = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editPercent = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.cboModificaPrezzi = New Janus.Windows.EditControls.UIComboBox()
        Me.tabSconti = New Janus.Windows.UI.Tab.UITabPage()
        Me.btnSconti = New Janus.Windows.EditControls.UIButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.editSconto3 = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editSconto4 = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editSconto2 = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editSconto1 = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tabProvvigioni = New Janus.Windows.UI.Tab.UITabPage()
        Me.btnProvvigioni = New Janus.Windows.EditControls.UIButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.editCapoArea = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.editAgente = New Janus.Windows.GridEX.EditControls.NumericEditBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboDataInserimento = New Janus.Windows.CalendarCombo.CalendarCombo()
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBackground.SuspendLayout()
        CType(Me.tabMacro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMacro.SuspendLayout()
        Me.tabAggiungi.SuspendLayout()
        Me.tabModifica.SuspendLayout()
        Me.tabSconti.SuspendLayout()
        Me.tabProvvigioni.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbBackground
        '
        Me.gbBackground.Controls.Add(Me.tabMacro)
        Me.gbBackground.Size = New System.Drawing.Size(346, 192)
        '
        'tabMacro
        '
        Me.tabMacro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabMacro.Location = New System.Drawing.Point(0, 0)
        Me.tabMacro.Name = "tabMacro"
        Me.tabMacro.Size = New System.Drawing.Size(346, 192)
        Me.tabMacro.TabIndex = 0
        Me.tabMacro.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabAggiungi, Me.tabModifica, Me.tabSconti, Me.tabProvvigioni})
        Me.tabMacro.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'tabAggiungi
        '
        Me.tabAggiungi.Controls.Add(Me.cboDataInserimento)
        Me.tabAggiungi.Controls.Add(Me.btnImporta)
        Me.tabAggiungi.Controls.Add(Me.lblTipo)
        Me.tabAggiungi.Controls.Add(Me.cboTipologia)
        Me.tabAggiungi.Controls.Add(Me.Label1)
        Me.tabAggiungi.Controls.Add(Me.cboAggiungi)
        Me.tabAggiungi.Key = "tabAggiungi"
        Me.tabAggiungi.Location = New System.Drawing.Point(1, 21)
        Me.tabAggiungi.Name = "tabAggiungi"
        Me.tabAggiungi.Size = New System.Drawing.Size(344, 170)
        Me.tabAggiungi.TabStop = True
        Me.tabAggiungi.Text = "Aggiungi"
        '
        'btnImporta
        '
        Me.btnImporta.Location = New System.Drawing.Point(130, 119)
        Me.btnImporta.Name = "btnImporta"
        Me.btnImporta.Size = New System.Drawing.Size(99, 26)
        Me.btnImporta.TabIndex = 4
        Me.btnImporta.Text = "Importa"
        Me.btnImporta.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'lblTipo
        '
        Me.lblTipo.AutoSize = True
        Me.lblTipo.BackColor = System.Drawing.Color.Transparent
        Me.lblTipo.Location = New System.Drawing.Point(11, 50)
        Me.lblTipo.Name = "lblTipo"
        Me.lblTipo.Size = New System.Drawing.Size(0, 13)
        Me.lblTipo.TabIndex = 3
        '
        'cboTipologia
        '
        Me.cboTipologia.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem1.FormatStyle.Alpha = 0
        UIComboBoxItem1.IsSeparator = False
        UIComboBoxItem1.Text = "Tutti"
        UIComboBoxItem1.Value = CType(1, Short)
        UIComboBoxItem2.FormatStyle.Alpha = 0
        UIComboBoxItem2.IsSeparator = False
        UIComboBoxItem2.Text = "Produttore"
        UIComboBoxItem2.Value = CType(2, Short)
        UIComboBoxItem3.FormatStyle.Alpha = 0
        UIComboBoxItem3.IsSeparator = False
        UIComboBoxItem3.Text = "Marca"
        UIComboBoxItem3.Value = CType(3, Short)
        UIComboBoxItem4.FormatStyle.Alpha = 0
        UIComboBoxItem4.IsSeparator = False
        UIComboBoxItem4.Text = "Categoria"
        UIComboBoxItem4.Value = CType(4, Short)
        UIComboBoxItem5.FormatStyle.Alpha = 0
        UIComboBoxItem5.IsSeparator = False
        UIComboBoxItem5.Text = "Gruppo"
        UIComboBoxItem5.Value = CType(5, Short)
        Me.cboTipologia.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem1, UIComboBoxItem2, UIComboBoxItem3, UIComboBoxItem4, UIComboBoxItem5})
        Me.cboTipologia.Location = New System.Drawing.Point(14, 71)
        Me.cboTipologia.Name = "cboTipologia"
        Me.cboTipologia.Size = New System.Drawing.Size(225, 21)
        Me.cboTipologia.TabIndex = 2
        Me.cboTipologia.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(11, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Aggiungi:"
        '
        'cboAggiungi
        '
        Me.cboAggiungi.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem6.FormatStyle.Alpha = 0
        UIComboBoxItem6.IsSeparator = False
        UIComboBoxItem6.Text = "Tutti"
        UIComboBoxItem6.Value = CType(1, Short)
        UIComboBoxItem7.FormatStyle.Alpha = 0
        UIComboBoxItem7.IsSeparator = False
        UIComboBoxItem7.Text = "Produttore"
        UIComboBoxItem7.Value = CType(2, Short)
        UIComboBoxItem8.FormatStyle.Alpha = 0
        UIComboBoxItem8.IsSeparator = False
        UIComboBoxItem8.Text = "Marca"
        UIComboBoxItem8.Value = CType(3, Short)
        UIComboBoxItem9.FormatStyle.Alpha = 0
        UIComboBoxItem9.IsSeparator = False
        UIComboBoxItem9.Text = "Categoria"
        UIComboBoxItem9.Value = CType(4, Short)
        UIComboBoxItem10.FormatStyle.Alpha = 0
        UIComboBoxItem10.IsSeparator = False
        UIComboBoxItem10.Text = "Gruppo"
        UIComboBoxItem10.Value = CType(5, Short)
        UIComboBoxItem11.FormatStyle.Alpha = 0
        UIComboBoxItem11.IsSeparator = False
        UIComboBoxItem11.Text = "Listino fornitori"
        UIComboBoxItem11.Value = CType(6, Short)
        UIComboBoxItem12.FormatStyle.Alpha = 0
        UIComboBoxItem12.IsSeparator = False
        UIComboBoxItem12.Text = "Listino clienti"
        UIComboBoxItem12.Value = CType(7, Short)
        UIComboBoxItem13.FormatStyle.Alpha = 0
        UIComboBoxItem13.IsSeparator = False
        UIComboBoxItem13.Text = "Data inserimento"
        UIComboBoxItem13.Value = CType(8, Short)
        Me.cboAggiungi.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem6, UIComboBoxItem7, UIComboBoxItem8, UIComboBoxItem9, UIComboBoxItem10, UIComboBoxItem11, UIComboBoxItem12, UIComboBoxItem13})
        Me.cboAggiungi.Location = New System.Drawing.Point(78, 11)
        Me.cboAggiungi.Name = "cboAggiungi"
        Me.cboAggiungi.Size = New System.Drawing.Size(161, 21)
        Me.cboAggiungi.TabIndex = 0
        Me.cboAggiungi.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'tabModifica
        '
        Me.tabModifica.Controls.Add(Me.btnApplica)
        Me.tabModifica.Controls.Add(Me.rbDi)
        Me.tabModifica.Controls.Add(Me.rbDel)
        Me.tabModifica.Controls.Add(Me.editImporto)
        Me.tabModifica.Controls.Add(Me.editPercent)
        Me.tabModifica.Controls.Add(Me.cboModificaPrezzi)
        Me.tabModifica.Key = "tabModifica"
        Me.tabModifica.Location = New System.Drawing.Point(1, 21)
        Me.tabModifica.Name = "tabModifica"
        Me.tabModifica.Size = New System.Drawing.Size(344, 170)
        Me.tabModifica.TabStop = True
        Me.tabModifica.Text = "Modifica prezzi"
        '
        'btnApplica
        '
        Me.btnApplica.Location = New System.Drawing.Point(130, 119)
        Me.btnApplica.Name = "btnApplica"
        Me.btnApplica.Size = New System.Drawing.Size(99, 26)
        Me.btnApplica.TabIndex = 6
        Me.btnApplica.Text = "Applica"
        Me.btnApplica.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'rbDi
        '
        Me.rbDi.BackColor = System.Drawing.Color.Transparent
        Me.rbDi.Location = New System.Drawing.Point(11, 79)
        Me.rbDi.Name = "rbDi"
        Me.rbDi.Size = New System.Drawing.Size(44, 15)
        Me.rbDi.TabIndex = 5
        Me.rbDi.Text = "di"
        Me.rbDi.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'rbDel
        '
        Me.rbDel.BackColor = System.Drawing.Color.Transparent
        Me.rbDel.Checked = True
        Me.rbDel.Location = New System.Drawing.Point(11, 53)
        Me.rbDel.Name = "rbDel"
        Me.rbDel.Size = New System.Drawing.Size(44, 15)
        Me.rbDel.TabIndex = 4
        Me.rbDel.TabStop = True
        Me.rbDel.Text = "del"
        Me.rbDel.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'editImporto
        '
        Me.editImporto.Location = New System.Drawing.Point(61, 76)
        Me.editImporto.Name = "editImporto"
        Me.editImporto.Size = New System.Drawing.Size(103, 21)
        Me.editImporto.TabIndex = 3
        Me.editImporto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editPercent
        '
        Me.editPercent.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percent
        Me.editPercent.Location = New System.Drawing.Point(61, 49)
        Me.editPercent.Name = "editPercent"
        Me.editPercent.Size = New System.Drawing.Size(68, 21)
        Me.editPercent.TabIndex = 2
        Me.editPercent.Text = "0,00%"
        Me.editPercent.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'cboModificaPrezzi
        '
        Me.cboModificaPrezzi.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem14.FormatStyle.Alpha = 0
        UIComboBoxItem14.IsSeparator = False
        UIComboBoxItem14.Text = "Aumenta i prezzi"
        UIComboBoxItem14.Value = CType(1, Short)
        UIComboBoxItem15.FormatStyle.Alpha = 0
        UIComboBoxItem15.IsSeparator = False
        UIComboBoxItem15.Text = "Diminuisci i prezzi"
        UIComboBoxItem15.Value = CType(2, Short)
        Me.cboModificaPrezzi.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem14, UIComboBoxItem15})
        Me.cboModificaPrezzi.Location = New System.Drawing.Point(11, 14)
        Me.cboModificaPrezzi.Name = "cboModificaPrezzi"
        Me.cboModificaPrezzi.Size = New System.Drawing.Size(153, 21)
        Me.cboModificaPrezzi.TabIndex = 1
        Me.cboModificaPrezzi.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'tabSconti
        '
        Me.tabSconti.Controls.Add(Me.btnSconti)
        Me.tabSconti.Controls.Add(Me.Label5)
        Me.tabSconti.Controls.Add(Me.Label4)
        Me.tabSconti.Controls.Add(Me.Label3)
        Me.tabSconti.Controls.Add(Me.editSconto3)
        Me.tabSconti.Controls.Add(Me.editSconto4)
        Me.tabSconti.Controls.Add(Me.editSconto2)
        Me.tabSconti.Controls.Add(Me.editSconto1)
        Me.tabSconti.Controls.Add(Me.Label2)
        Me.tabSconti.Key = "tabSconti"
        Me.tabSconti.Location = New System.Drawing.Point(1, 21)
        Me.tabSconti.Name = "tabSconti"
        Me.tabSconti.Size = New System.Drawing.Size(344, 170)
        Me.tabSconti.TabStop = True
        Me.tabSconti.Text = "Sconti"
        '
        'btnSconti
        '
        Me.btnSconti.Location = New System.Drawing.Point(130, 119)
        Me.btnSconti.Name = "btnSconti"
        Me.btnSconti.Size = New System.Drawing.Size(99, 26)
        Me.btnSconti.TabIndex = 10
        Me.btnSconti.Text = "Applica"
        Me.btnSconti.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(11, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Sconto 4:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(11, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Sconto 3:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(11, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Sconto 2:"
        '
        'editSconto3
        '
        Me.editSconto3.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percent
        Me.editSconto3.Location = New System.Drawing.Point(79, 63)
        Me.editSconto3.Name = "editSconto3"
        Me.editSconto3.Size = New System.Drawing.Size(80, 21)
        Me.editSconto3.TabIndex = 3
        Me.editSconto3.Text = "0,00%"
        Me.editSconto3.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editSconto4
        '
        Me.editSconto4.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percent
        Me.editSconto4.Location = New System.Drawing.Point(79, 90)
        Me.editSconto4.Name = "editSconto4"
        Me.editSconto4.Size = New System.Drawing.Size(80, 21)
        Me.editSconto4.TabIndex = 4
        Me.editSconto4.Text = "0,00%"
        Me.editSconto4.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editSconto2
        '
        Me.editSconto2.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percent
        Me.editSconto2.Location = New System.Drawing.Point(79, 36)
        Me.editSconto2.Name = "editSconto2"
        Me.editSconto2.Size = New System.Drawing.Size(80, 21)
        Me.editSconto2.TabIndex = 2
        Me.editSconto2.Text = "0,00%"
        Me.editSconto2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editSconto1
        '
        Me.editSconto1.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percent
        Me.editSconto1.Location = New System.Drawing.Point(79, 9)
        Me.editSconto1.Name = "editSconto1"
        Me.editSconto1.Size = New System.Drawing.Size(80, 21)
        Me.editSconto1.TabIndex = 1
        Me.editSconto1.Text = "0,00%"
        Me.editSconto1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(11, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Sconto 1:"
        '
        'tabProvvigioni
        '
        Me.tabProvvigioni.Controls.Add(Me.btnProvvigioni)
        Me.tabProvvigioni.Controls.Add(Me.Label6)
        Me.tabProvvigioni.Controls.Add(Me.editCapoArea)
        Me.tabProvvigioni.Controls.Add(Me.editAgente)
        Me.tabProvvigioni.Controls.Add(Me.Label7)
        Me.tabProvvigioni.Key = "tabProvvigioni"
        Me.tabProvvigioni.Location = New System.Drawing.Point(1, 21)
        Me.tabProvvigioni.Name = "tabProvvigioni"
        Me.tabProvvigioni.Size = New System.Drawing.Size(344, 170)
        Me.tabProvvigioni.TabStop = True
        Me.tabProvvigioni.Text = "Provvigioni"
        '
        'btnProvvigioni
        '
        Me.btnProvvigioni.Location = New System.Drawing.Point(130, 119)
        Me.btnProvvigioni.Name = "btnProvvigioni"
        Me.btnProvvigioni.Size = New System.Drawing.Size(99, 26)
        Me.btnProvvigioni.TabIndex = 12
        Me.btnProvvigioni.Text = "Applica"
        Me.btnProvvigioni.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(11, 43)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(140, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Provvigione capo area:"
        '
        'editCapoArea
        '
        Me.editCapoArea.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percent
        Me.editCapoArea.Location = New System.Drawing.Point(157, 38)
        Me.editCapoArea.Name = "editCapoArea"
        Me.editCapoArea.Size = New System.Drawing.Size(80, 21)
        Me.editCapoArea.TabIndex = 2
        Me.editCapoArea.Text = "0,00%"
        Me.editCapoArea.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editAgente
        '
        Me.editAgente.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percent
        Me.editAgente.Location = New System.Drawing.Point(157, 14)
        Me.editAgente.Name = "editAgente"
        Me.editAgente.Size = New System.Drawing.Size(80, 21)
        Me.editAgente.TabIndex = 1
        Me.editAgente.Text = "0,00%"
        Me.editAgente.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(11, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(122, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Provvigione agente:"
        '
        'cboDataInserimento
        '
        Me.cboDataInserimento.DropDownCalendar.FirstMonth = New Date(2006, 9, 1, 0, 0, 0, 0)
        Me.cboDataInserimento.DropDownCalendar.Name = ""
        Me.cboDataInserimento.DropDownCalendar.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2010
        Me.cboDataInserimento.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDataInserimento.Location = New System.Drawing.Point(78, 71)
        Me.cboDataInserimento.MaskedValidation = Janus.Windows.CalendarCombo.MaskedValidation.Strict
        Me.cboDataInserimento.Name = "cboDataInserimento"
        Me.cboDataInserimento.NullButtonText = "Nessuna"
        Me.cboDataInserimento.ShowUpDown = True
        Me.cboDataInserimento.Size = New System.Drawing.Size(112, 21)
        Me.cboDataInserimento.TabIndex = 5
        Me.cboDataInserimento.TodayButtonText = "Oggi"
        Me.cboDataInserimento.Value = New Date(2001, 2, 1, 0, 0, 0, 0)
        Me.cboDataInserimento.Visible = False
        Me.cboDataInserimento.VisualStyle = Janus.Windows.CalendarCombo.VisualStyle.Office2010
        '
        'MacroListini
        '
        Me.ClientSize = New System.Drawing.Size(346, 192)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MacroListini"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Listino Articoli"
        CType(Me.gbBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBackground.ResumeLayout(False)
        CType(Me.tabMacro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMacro.ResumeLayout(False)
        Me.tabAggiungi.ResumeLayout(False)
        Me.tabAggiungi.PerformLayout()
        Me.tabModifica.ResumeLayout(False)
        Me.tabModifica.PerformLayout()
        Me.tabSconti.ResumeLayout(False)
        Me.tabSconti.PerformLayout()
        Me.tabProvvigioni.ResumeLayout(False)
        Me.tabProvvigioni.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabMacro As Janus.Windows.UI.Tab.UITab
    Friend WithEvents tabAggiungi As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents tabModifica As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblTipo As System.Windows.Forms.Label
    Friend WithEvents cboTipologia As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents btnImporta As Janus.Windows.EditControls.UIButton
    Friend WithEvents editImporto As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents editPercent As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents rbDi As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents rbDel As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents btnApplica As Janus.Windows.EditControls.UIButton
    Friend WithEvents tabSconti As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents editSconto3 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents editSconto4 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents editSconto2 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents editSconto1 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnSconti As Janus.Windows.EditControls.UIButton
    Friend WithEvents tabProvvigioni As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents btnProvvigioni As Janus.Windows.EditControls.UIButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents editCapoArea As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents editAgente As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboAggiungi As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cboModificaPrezzi As Janus.Windows.EditControls.UIComboBox
    Friend WithEvents cboDataInserimento As Janus.Windows.CalendarCombo.CalendarCombo
End Class
