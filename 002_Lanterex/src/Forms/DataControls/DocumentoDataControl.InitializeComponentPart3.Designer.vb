Namespace Forms.DataControls
Partial Public Class DocumentoDataControl
    Inherits DataControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.editIVA1Imposta.TabStop = False
        Me.editIVA1Imposta.Text = "0,00"
        Me.editIVA1Imposta.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editIVA1Imposta.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editIVA1Imposta.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editIVA1Aliquota
        '
        Me.editIVA1Aliquota.DecimalDigits = 2
        Me.editIVA1Aliquota.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIVA1Aliquota.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percent
        Me.editIVA1Aliquota.Location = New System.Drawing.Point(120, 82)
        Me.editIVA1Aliquota.Name = "editIVA1Aliquota"
        Me.editIVA1Aliquota.ReadOnly = True
        Me.editIVA1Aliquota.Size = New System.Drawing.Size(88, 21)
        Me.editIVA1Aliquota.TabIndex = 146
        Me.editIVA1Aliquota.TabStop = False
        Me.editIVA1Aliquota.Text = "0,00%"
        Me.editIVA1Aliquota.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editIVA1Aliquota.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editIVA1Aliquota.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(8, 108)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(83, 16)
        Me.Label42.TabIndex = 162
        Me.Label42.Text = "Imposta:"
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(8, 85)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(83, 16)
        Me.Label47.TabIndex = 161
        Me.Label47.Text = "Aliquota:"
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(8, 62)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(107, 16)
        Me.Label48.TabIndex = 160
        Me.Label48.Text = "Imp. scontato:"
        '
        'editIVA1Imponibile
        '
        Me.editIVA1Imponibile.DecimalDigits = 2
        Me.editIVA1Imponibile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIVA1Imponibile.Location = New System.Drawing.Point(120, 59)
        Me.editIVA1Imponibile.Name = "editIVA1Imponibile"
        Me.editIVA1Imponibile.ReadOnly = True
        Me.editIVA1Imponibile.Size = New System.Drawing.Size(88, 21)
        Me.editIVA1Imponibile.TabIndex = 145
        Me.editIVA1Imponibile.TabStop = False
        Me.editIVA1Imponibile.Text = "0,00"
        Me.editIVA1Imponibile.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editIVA1Imponibile.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editIVA1Imponibile.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'lblAlert
        '
        Me.lblAlert.BackColor = System.Drawing.Color.Transparent
        Me.lblAlert.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlert.ForeColor = System.Drawing.Color.Red
        Me.lblAlert.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblAlert.Location = New System.Drawing.Point(440, 147)
        Me.lblAlert.Name = "lblAlert"
        Me.lblAlert.Size = New System.Drawing.Size(168, 174)
        Me.lblAlert.TabIndex = 143
        Me.lblAlert.Text = "Attenzione: in questo documento sono state impiegate più causali IVA di quelle co" & _
            "nsentite (4): i conteggi potrebbero non essere corretti!"
        Me.lblAlert.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAlert.Visible = False
        '
        'editTotaleSpese
        '
        Me.editTotaleSpese.DecimalDigits = 2
        Me.editTotaleSpese.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTotaleSpese.ForeColor = System.Drawing.Color.Blue
        Me.editTotaleSpese.Location = New System.Drawing.Point(120, 305)
        Me.editTotaleSpese.Name = "editTotaleSpese"
        Me.editTotaleSpese.ReadOnly = True
        Me.editTotaleSpese.Size = New System.Drawing.Size(88, 21)
        Me.editTotaleSpese.TabIndex = 7
        Me.editTotaleSpese.TabStop = False
        Me.editTotaleSpese.Text = "0,00"
        Me.editTotaleSpese.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTotaleSpese.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editTotaleSpese.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(8, 308)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(83, 13)
        Me.Label49.TabIndex = 142
        Me.Label49.Text = "Totale spese:"
        '
        'editSpeseNonEsenti
        '
        Me.editSpeseNonEsenti.DecimalDigits = 2
        Me.editSpeseNonEsenti.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSpeseNonEsenti.ForeColor = System.Drawing.Color.Blue
        Me.editSpeseNonEsenti.Location = New System.Drawing.Point(120, 282)
        Me.editSpeseNonEsenti.Name = "editSpeseNonEsenti"
        Me.editSpeseNonEsenti.ReadOnly = True
        Me.editSpeseNonEsenti.Size = New System.Drawing.Size(88, 21)
        Me.editSpeseNonEsenti.TabIndex = 6
        Me.editSpeseNonEsenti.TabStop = False
        Me.editSpeseNonEsenti.Text = "0,00"
        Me.editSpeseNonEsenti.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editSpeseNonEsenti.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editSpeseNonEsenti.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(8, 285)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(110, 13)
        Me.Label44.TabIndex = 140
        Me.Label44.Text = "Spese non esenti:"
        '
        'editSpeseEsenti
        '
        Me.editSpeseEsenti.DecimalDigits = 2
        Me.editSpeseEsenti.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSpeseEsenti.ForeColor = System.Drawing.Color.Blue
        Me.editSpeseEsenti.Location = New System.Drawing.Point(120, 259)
        Me.editSpeseEsenti.Name = "editSpeseEsenti"
        Me.editSpeseEsenti.ReadOnly = True
        Me.editSpeseEsenti.Size = New System.Drawing.Size(88, 21)
        Me.editSpeseEsenti.TabIndex = 5
        Me.editSpeseEsenti.TabStop = False
        Me.editSpeseEsenti.Text = "0,00"
        Me.editSpeseEsenti.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editSpeseEsenti.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editSpeseEsenti.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(8, 262)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(85, 13)
        Me.Label61.TabIndex = 138
        Me.Label61.Text = "Spese esenti:"
        '
        'editNettoPagare
        '
        Me.editNettoPagare.DecimalDigits = 2
        Me.editNettoPagare.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNettoPagare.ForeColor = System.Drawing.Color.Blue
        Me.editNettoPagare.Location = New System.Drawing.Point(340, 305)
        Me.editNettoPagare.Name = "editNettoPagare"
        Me.editNettoPagare.ReadOnly = True
        Me.editNettoPagare.Size = New System.Drawing.Size(88, 21)
        Me.editNettoPagare.TabIndex = 13
        Me.editNettoPagare.TabStop = False
        Me.editNettoPagare.Text = "0,00"
        Me.editNettoPagare.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editNettoPagare.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editNettoPagare.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(220, 308)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(108, 13)
        Me.Label50.TabIndex = 136
        Me.Label50.Text = "Netto a pagare:"
        '
        'editTotaleEnasarco
        '
        Me.editTotaleEnasarco.DecimalDigits = 2
        Me.editTotaleEnasarco.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTotaleEnasarco.ForeColor = System.Drawing.Color.Red
        Me.editTotaleEnasarco.Location = New System.Drawing.Point(340, 213)
        Me.editTotaleEnasarco.Name = "editTotaleEnasarco"
        Me.editTotaleEnasarco.ReadOnly = True
        Me.editTotaleEnasarco.Size = New System.Drawing.Size(88, 21)
        Me.editTotaleEnasarco.TabIndex = 11
        Me.editTotaleEnasarco.TabStop = False
        Me.editTotaleEnasarco.Text = "0,00"
        Me.editTotaleEnasarco.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTotaleEnasarco.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editTotaleEnasarco.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editTotaleRitenuta
        '
        Me.editTotaleRitenuta.DecimalDigits = 2
        Me.editTotaleRitenuta.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTotaleRitenuta.ForeColor = System.Drawing.Color.Red
        Me.editTotaleRitenuta.Location = New System.Drawing.Point(340, 190)
        Me.editTotaleRitenuta.Name = "editTotaleRitenuta"
        Me.editTotaleRitenuta.ReadOnly = True
        Me.editTotaleRitenuta.Size = New System.Drawing.Size(88, 21)
        Me.editTotaleRitenuta.TabIndex = 10
        Me.editTotaleRitenuta.TabStop = False
        Me.editTotaleRitenuta.Text = "0,00"
        Me.editTotaleRitenuta.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTotaleRitenuta.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editTotaleRitenuta.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(220, 216)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(83, 16)
        Me.Label57.TabIndex = 133
        Me.Label57.Text = "Enasarco:"
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(220, 193)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(112, 16)
        Me.Label58.TabIndex = 132
        Me.Label58.Text = "Ritenuta acconto:"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(220, 170)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(101, 13)
        Me.Label59.TabIndex = 131
        Me.Label59.Text = "Totale fattura:"
        '
        'editTotaleFattura
        '
        Me.editTotaleFattura.DecimalDigits = 2
        Me.editTotaleFattura.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTotaleFattura.ForeColor = System.Drawing.Color.Blue
        Me.editTotaleFattura.Location = New System.Drawing.Point(340, 167)
        Me.editTotaleFattura.Name = "editTotaleFattura"
        Me.editTotaleFattura.ReadOnly = True
        Me.editTotaleFattura.Size = New System.Drawing.Size(88, 21)
        Me.editTotaleFattura.TabIndex = 9
        Me.editTotaleFattura.TabStop = False
        Me.editTotaleFattura.Text = "0,00"
        Me.editTotaleFattura.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTotaleFattura.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editTotaleFattura.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(220, 147)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(83, 16)
        Me.Label60.TabIndex = 129
        Me.Label60.Text = "Abbuoni:"
        '
        'editAbbuoni
        '
        Me.editAbbuoni.DecimalDigits = 2
        Me.editAbbuoni.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAbbuoni.ForeColor = System.Drawing.Color.Red
        Me.editAbbuoni.Location = New System.Drawing.Point(340, 144)
        Me.editAbbuoni.Name = "editAbbuoni"
        Me.editAbbuoni.ReadOnly = True
        Me.editAbbuoni.Size = New System.Drawing.Size(88, 21)
        Me.editAbbuoni.TabIndex = 8
        Me.editAbbuoni.TabStop = False
        Me.editAbbuoni.Text = "0,00"
        Me.editAbbuoni.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editAbbuoni.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editAbbuoni.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editTotaleIVA
        '
        Me.editTotaleIVA.DecimalDigits = 2
        Me.editTotaleIVA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTotaleIVA.ForeColor = System.Drawing.Color.Blue
        Me.editTotaleIVA.Location = New System.Drawing.Point(120, 236)
        Me.editTotaleIVA.Name = "editTotaleIVA"
        Me.editTotaleIVA.ReadOnly = True
        Me.editTotaleIVA.Size = New System.Drawing.Size(88, 21)
        Me.editTotaleIVA.TabIndex = 4
        Me.editTotaleIVA.TabStop = False
        Me.editTotaleIVA.Text = "0,00"
        Me.editTotaleIVA.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editTotaleIVA.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editTotaleIVA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(8, 239)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(71, 13)
        Me.Label56.TabIndex = 126
        Me.Label56.Text = "Totale IVA:"
        '
        'editEsenteIVA
        '
        Me.editEsenteIVA.DecimalDigits = 2
        Me.editEsenteIVA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editEsenteIVA.ForeColor = System.Drawing.Color.Blue
        Me.editEsenteIVA.Location = New System.Drawing.Point(120, 213)
        Me.editEsenteIVA.Name = "editEsenteIVA"
        Me.editEsenteIVA.ReadOnly = True
        Me.editEsenteIVA.Size = New System.Drawing.Size(88, 21)
        Me.editEsenteIVA.TabIndex = 3
        Me.editEsenteIVA.TabStop = False
        Me.editEsenteIVA.Text = "0,00"
        Me.editEsenteIVA.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editEsenteIVA.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editEsenteIVA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editImponibile
        '
        Me.editImponibile.DecimalDigits = 2
        Me.editImponibile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editImponibile.ForeColor = System.Drawing.Color.Blue
        Me.editImponibile.Location = New System.Drawing.Point(120, 190)
        Me.editImponibile.Name = "editImponibile"
        Me.editImponibile.ReadOnly = True
        Me.editImponibile.Size = New System.Drawing.Size(88, 21)
        Me.editImponibile.TabIndex = 2
        Me.editImponibile.TabStop = False
        Me.editImponibile.Text = "0,00"
        Me.editImponibile.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editImponibile.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editImponibile.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(8, 216)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(75, 13)
        Me.Label51.TabIndex = 123
        Me.Label51.Text = "Esente IVA:"
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(8, 193)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(83, 16)
        Me.Label53.TabIndex = 122
        Me.Label53.Text = "Imponibile:"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(8, 170)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(98, 13)
        Me.Label55.TabIndex = 121
        Me.Label55.Text = "Merce scontata:"
        '
        'editMerceScontata
        '
        Me.editMerceScontata.DecimalDigits = 2
        Me.editMerceScontata.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editMerceScontata.ForeColor = System.Drawing.Color.Blue
        Me.editMerceScontata.Location = New System.Drawing.Point(120, 167)
        Me.editMerceScontata.Name = "editMerceScontata"
        Me.editMerceScontata.ReadOnly = True
        Me.editMerceScontata.Size = New System.Drawing.Size(88, 21)
        Me.editMerceScontata.TabIndex = 1
        Me.editMerceScontata.TabStop = False
        Me.editMerceScontata.Text = "0,00"
        Me.editMerceScontata.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editMerceScontata.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editMerceScontata.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(8, 147)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(83, 16)
        Me.Label52.TabIndex = 104
        Me.Label52.Text = "Merce:"
        '
        'editMerce
        '
        Me.editMerce.DecimalDigits = 2
        Me.editMerce.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editMerce.ForeColor = System.Drawing.Color.Blue
        Me.editMerce.Location = New System.Drawing.Point(120, 144)
        Me.editMerce.Name = "editMerce"
        Me.editMerce.ReadOnly = True
        Me.editMerce.Size = New System.Drawing.Size(88, 21)
        Me.editMerce.TabIndex = 0
        Me.editMerce.TabStop = False
        Me.editMerce.Text = "0,00"
        Me.editMerce.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editMerce.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editMerce.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editIVA1
        '
        Me.editIVA1.DecimalDigits = 0
        Me.editIVA1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIVA1.Location = New System.Drawing.Point(120, 105)
        Me.editIVA1.Name = "editIVA1"
        Me.editIVA1.NullBehavior = Janus.Windows.GridEX.NumericEditNullBehavior.AllowDBNull
        Me.editIVA1.ReadOnly = True
        Me.editIVA1.Size = New System.Drawing.Size(88, 21)
        Me.editIVA1.TabIndex = 169
        Me.editIVA1.TabStop = False
        Me.editIVA1.Text = "0"
        Me.editIVA1.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editIVA1.Value = 0
        Me.editIVA1.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.editIVA1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editIVA4
        '
        Me.editIVA4.DecimalDigits = 0
        Me.editIVA4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIVA4.Location = New System.Drawing.Point(450, 105)
        Me.editIVA4.Name = "editIVA4"
        Me.editIVA4.NullBehavior = Janus.Windows.GridEX.NumericEditNullBehavior.AllowDBNull
        Me.editIVA4.ReadOnly = True
        Me.editIVA4.Size = New System.Drawing.Size(88, 21)
        Me.editIVA4.TabIndex = 172
        Me.editIVA4.TabStop = False
        Me.editIVA4.Text = "0"
        Me.editIVA4.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editIVA4.Value = 0
        Me.editIVA4.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.editIVA4.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editIVA3
        '
        Me.editIVA3.DecimalDigits = 0
        Me.editIVA3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIVA3.Location = New System.Drawing.Point(340, 105)
        Me.editIVA3.Name = "editIVA3"
        Me.editIVA3.NullBehavior = Janus.Windows.GridEX.NumericEditNullBehavior.AllowDBNull
        Me.editIVA3.ReadOnly = True
        Me.editIVA3.Size = New System.Drawing.Size(88, 21)
        Me.editIVA3.TabIndex = 171
        Me.editIVA3.TabStop = False
        Me.editIVA3.Text = "0"
        Me.editIVA3.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editIVA3.Value = 0
        Me.editIVA3.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.editIVA3.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editIVA2
        '
        Me.editIVA2.DecimalDigits = 0
        Me.editIVA2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIVA2.Location = New System.Drawing.Point(230, 105)
        Me.editIVA2.Name = "editIVA2"
        Me.editIVA2.NullBehavior = Janus.Windows.GridEX.NumericEditNullBehavior.AllowDBNull
        Me.editIVA2.ReadOnly = True
        Me.editIVA2.Size = New System.Drawing.Size(88, 21)
        Me.editIVA2.TabIndex = 170
        Me.editIVA2.TabStop = False
        Me.editIVA2.Text = "0"
        Me.editIVA2.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editIVA2.Value = 0
        Me.editIVA2.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.editIVA2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'gbSpese
        '
        Me.gbSpese.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbSpese.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbSpese.Controls.Add(Me.gbBonusFiscale)
        Me.gbSpese.Controls.Add(Me.UiGroupBox11)
        Me.gbSpese.Controls.Add(Me.UiGroupBox8)
        Me.gbSpese.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbSpese.Location = New System.Drawing.Point(1, 29)
        Me.gbSpese.Name = "gbSpese"
        Me.gbSpese.Size = New System.Drawing.Size(613, 326)
        Me.gbSpese.TabIndex = 10
        Me.gbSpese.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'gbBonusFiscale
        '
        Me.gbBonusFiscale.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbBonusFiscale.BackColor = System.Drawing.Color.Transparent
        Me.gbBonusFiscale.Controls.Add(Me.editBonusFiscaleCausale)
        Me.gbBonusFiscale.Controls.Add(Me.Label77)
        Me.gbBonusFiscale.Controls.Add(Me.Label80)
        Me.gbBonusFiscale.Controls.Add(Me.editBonusFiscalePercentuale)
        Me.gbBonusFiscale.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbBonusFiscale.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.gbBonusFiscale.Location = New System.Drawing.Point(326, 211)
        Me.gbBonusFiscale.Name = "gbBonusFiscale"
        Me.gbBonusFiscale.Size = New System.Drawing.Size(286, 84)
        Me.gbBonusFiscale.TabIndex = 2
        Me.gbBonusFiscale.Text = "Bonus fiscale"
        Me.gbBonusFiscale.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'editBonusFiscaleCausale
        '
        Me.editBonusFiscaleCausale.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editBonusFiscaleCausale.Location = New System.Drawing.Point(103, 39)
        Me.editBonusFiscaleCausale.MaxLength = 60
        Me.editBonusFiscaleCausale.Name = "editBonusFiscaleCausale"
        Me.editBonusFiscaleCausale.Size = New System.Drawing.Size(175, 21)
        Me.editBonusFiscaleCausale.TabIndex = 1
        Me.editBonusFiscaleCausale.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(8, 45)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(58, 13)
        Me.Label77.TabIndex = 109
        Me.Label77.Text = "Causale:"
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(8, 18)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(95, 16)
        Me.Label80.TabIndex = 104
        Me.Label80.Text = "Bonus fiscale:"
        '
        'editBonusFiscalePercentuale
        '
        Me.editBonusFiscalePercentuale.DecimalDigits = 2
        Me.editBonusFiscalePercentuale.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editBonusFiscalePercentuale.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percent
        Me.editBonusFiscalePercentuale.Location = New System.Drawing.Point(103, 15)
        Me.editBonusFiscalePercentuale.Name = "editBonusFiscalePercentuale"
        Me.editBonusFiscalePercentuale.Size = New System.Drawing.Size(57, 21)
        Me.editBonusFiscalePercentuale.TabIndex = 0
        Me.editBonusFiscalePercentuale.Text = "0,00%"
        Me.editBonusFiscalePercentuale.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editBonusFiscalePercentuale.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editBonusFiscalePercentuale.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'UiGroupBox11
        '
        Me.UiGroupBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox11.Controls.Add(Me.grdSpese)
        Me.UiGroupBox11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox11.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox11.Location = New System.Drawing.Point(0, 0)
        Me.UiGroupBox11.Name = "UiGroupBox11"
        Me.UiGroupBox11.Size = New System.Drawing.Size(613, 208)
        Me.UiGroupBox11.TabIndex = 0
        Me.UiGroupBox11.Text = "Spese"
        Me.UiGroupBox11.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'grdSpese
        '
        Me.grdSpese.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdSpese.DataSource = Nothing
        Me.grdSpese.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdSpese.Location = New System.Drawing.Point(8, 16)
        Me.grdSpese.Name = "grdSpese"
        Me.grdSpese.ReadOnly = False
        Me.grdSpese.Size = New System.Drawing.Size(597, 192)
        Me.grdSpese.TabIndex = 1
        Me.grdSpese.ViewsTag = Nothing
        '
        'UiGroupBox8
        '
        Me.UiGroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox8.Controls.Add(Me.Label34)
        Me.UiGroupBox8.Controls.Add(Me.editAbbuono)
        Me.UiGroupBox8.Controls.Add(Me.Label31)
        Me.UiGroupBox8.Controls.Add(Me.editScontoIncondizionato)
        Me.UiGroupBox8.Controls.Add(Me.Label30)
        Me.UiGroupBox8.Controls.Add(Me.Label32)
        Me.UiGroupBox8.Controls.Add(Me.editScontoPagamento)
        Me.UiGroupBox8.Controls.Add(Me.Label33)
        Me.UiGroupBox8.Controls.Add(Me.editSconto)
        Me.UiGroupBox8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox8.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.UiGroupBox8.Location = New System.Drawing.Point(0, 211)
        Me.UiGroupBox8.Name = "UiGroupBox8"
        Me.UiGroupBox8.Size = New System.Drawing.Size(334, 88)
        Me.UiGroupBox8.TabIndex = 1
        Me.UiGroupBox8.Text = "Sconti e abbuoni"
        Me.UiGroupBox8.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 66)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(93, 16)
        Me.Label34.TabIndex = 111
        Me.Label34.Text = "Abbuono:"
        '
        'editAbbuono
        '
        Me.editAbbuono.DecimalDigits = 2
        Me.editAbbuono.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAbbuono.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.editAbbuono.Location = New System.Drawing.Point(103, 61)
        Me.editAbbuono.Name = "editAbbuono"
        Me.editAbbuono.Size = New System.Drawing.Size(75, 21)
        Me.editAbbuono.TabIndex = 3
        Me.editAbbuono.Text = "0,00 €"
        Me.editAbbuono.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editAbbuono.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editAbbuono.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(6, 42)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(95, 13)
        Me.Label31.TabIndex = 109
        Me.Label31.Text = "Incondizionato:"
        '
        'editScontoIncondizionato
        '
        Me.editScontoIncondizionato.DecimalDigits = 2
        Me.editScontoIncondizionato.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editScontoIncondizionato.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Currency
        Me.editScontoIncondizionato.Location = New System.Drawing.Point(103, 38)
        Me.editScontoIncondizionato.Name = "editScontoIncondizionato"
        Me.editScontoIncondizionato.Size = New System.Drawing.Size(75, 21)
        Me.editScontoIncondizionato.TabIndex = 2
        Me.editScontoIncondizionato.Text = "0,00 €"
        Me.editScontoIncondizionato.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editScontoIncondizionato.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editScontoIncondizionato.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(160, 18)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(16, 13)
        Me.Label30.TabIndex = 107
        Me.Label30.Text = "+"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(234, 18)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(92, 13)
        Me.Label32.TabIndex = 106
        Me.Label32.Text = "dal pagamento"
        '
        'editScontoPagamento
        '
        Me.editScontoPagamento.DecimalDigits = 2
        Me.editScontoPagamento.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editScontoPagamento.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percent
        Me.editScontoPagamento.Location = New System.Drawing.Point(176, 15)
        Me.editScontoPagamento.Name = "editScontoPagamento"
        Me.editScontoPagamento.ReadOnly = True
        Me.editScontoPagamento.Size = New System.Drawing.Size(57, 21)
        Me.editScontoPagamento.TabIndex = 1
        Me.editScontoPagamento.TabStop = False
        Me.editScontoPagamento.Text = "0,00%"
        Me.editScontoPagamento.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editScontoPagamento.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editScontoPagamento.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(8, 18)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(83, 16)
        Me.Label33.TabIndex = 104
        Me.Label33.Text = "Sconto:"
        '
        'editSconto
        '
        Me.editSconto.DecimalDigits = 2
        Me.editSconto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editSconto.FormatMask = Janus.Windows.GridEX.NumericEditFormatMask.Percent
        Me.editSconto.Location = New System.Drawing.Point(103, 15)
        Me.editSconto.Name = "editSconto"
        Me.editSconto.Size = New System.Drawing.Size(57, 21)
        Me.editSconto.TabIndex = 0
        Me.editSconto.Text = "0,00%"
        Me.editSconto.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.editSconto.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.editSconto.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'gbGenerale
        '
        Me.gbGenerale.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbGenerale.BackgroundStyle = Janus.Windows.EditControls.BackgroundStyle.Panel
        Me.gbGenerale.Controls.Add(Me.gbBanca)
        Me.gbGenerale.Controls.Add(Me.gbValidità)
        Me.gbGenerale.Controls.Add(Me.cboPrezziDaListino)
        Me.gbGenerale.Controls.Add(Me.cboPrestazione)
        Me.gbGenerale.Controls.Add(Me.cboArticolo)
        Me.gbGenerale.Controls.Add(Me.cboLotto)
        Me.gbGenerale.Controls.Add(Me.cboColore)
        Me.gbGenerale.Controls.Add(Me.UiGroupBox5)
        Me.gbGenerale.Controls.Add(Me.gbAnagrafica)
        Me.gbGenerale.Controls.Add(Me.UiGroupBox2)
        Me.gbGenerale.Controls.Add(Me.UiGroupBox4)
        Me.gbGenerale.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.gbGenerale.Location = New System.Drawing.Point(1, 29)
        Me.gbGenerale.Name = "gbGenerale"
        Me.gbGenerale.Size = New System.Drawing.Size(613, 326)
        Me.gbGenerale.TabIndex = 9
        Me.gbGenerale.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'gbBanca
        '
        Me.gbBanca.BackColor = System.Drawing.Color.Transparent
        Me.gbBanca.Controls.Add(Me.lblBIC)
        Me.gbBanca.Controls.Add(Me.editBIC)
        Me.gbBanca.Controls.Add(Me.Label37)
        Me.gbBanca.Controls.Add(Me.editABI)
        Me.gbBanca.Controls.Add(Me.editIBAN)
        Me.gbBanca.Controls.Add(Me.Label63)
        Me.gbBanca.Controls.Add(Me.editCIN_Paese)
        Me.gbBanca.Controls.Add(Me.Label25)
        Me.gbBanca.Controls.Add(Me.editCIN_EUR)
        Me.gbBanca.Controls.Add(Me.Label23)
        Me.gbBanca.Controls.Add(Me.editCIN)
        Me.gbBanca.Controls.Add(Me.Label20)
        Me.gbBanca.Controls.Add(Me.editCC)
        Me.gbBanca.Controls.Add(Me.editCAB)
        Me.gbBanca.Controls.Add(Me.Label22)
        Me.gbBanca.Controls.Add(Me.Label24)
        Me.gbBanca.Controls.Add(Me.editBanca)
        Me.gbBanca.Controls.Add(Me.Label21)
        Me.gbBanca.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbBanca.FrameStyle = Janus.Windows.EditControls.FrameStyle.Top
        Me.gbBanca.Location = New System.Drawing.Point(318, 175)
        Me.gbBanca.Name = "gbBanca"
        Me.gbBanca.Size = New System.Drawing.Size(294, 138)
        Me.gbBanca.TabIndex = 3
        Me.gbBanca.Text = "Banca"
        Me.gbBanca.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'lblBIC
        '
        Me.lblBIC.BackColor = System.Drawing.Color.Transparent
        Me.lblBIC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBIC.Location = New System.Drawing.Point(8, 108)
        Me.lblBIC.Name = "lblBIC"
        Me.lblBIC.Size = New System.Drawing.Size(40, 17)
        Me.lblBIC.TabIndex = 77
        Me.lblBIC.Text = "BIC:"
        '
        'editBIC
        '
        Me.editBIC.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editBIC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editBIC.Location = New System.Drawing.Point(59, 105)
        Me.editBIC.MaxLength = 15
        Me.editBIC.Name = "editBIC"
        Me.editBIC.Size = New System.Drawing.Size(132, 21)
        Me.editBIC.TabIndex = 8
        Me.editBIC.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editBIC.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(8, 87)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(41, 13)
        Me.Label37.TabIndex = 75
        Me.Label37.Text = "IBAN:"
        '
        'editABI
        '
        Me.editABI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editABI.Location = New System.Drawing.Point(59, 36)
        Me.editABI.MaxLength = 10
        Me.editABI.Name = "editABI"
        Me.editABI.Size = New System.Drawing.Size(45, 21)
        Me.editABI.TabIndex = 1
        Me.editABI.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editABI.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'editIBAN
        '
        Me.editIBAN.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.TextButton
        Me.editIBAN.ButtonText = "E"
        Me.editIBAN.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editIBAN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editIBAN.Location = New System.Drawing.Point(59, 82)
        Me.editIBAN.MaxLength = 34
        Me.editIBAN.Name = "editIBAN"
        Me.editIBAN.Size = New System.Drawing.Size(232, 21)
        Me.editIBAN.TabIndex = 7
        Me.editIBAN.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editIBAN.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(8, 18)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(47, 16)
        Me.Label63.TabIndex = 73
        Me.Label63.Text = "Banca:"
        '
        'editCIN_Paese
        '
        Me.editCIN_Paese.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editCIN_Paese.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCIN_Paese.Location = New System.Drawing.Point(268, 36)
        Me.editCIN_Paese.MaxLength = 2
        Me.editCIN_Paese.Name = "editCIN_Paese"
        Me.editCIN_Paese.Size = New System.Drawing.Size(23, 21)
        Me.editCIN_Paese.TabIndex = 3
        Me.editCIN_Paese.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCIN_Paese.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(220, 41)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(46, 13)
        Me.Label25.TabIndex = 72
        Me.Label25.Text = "Paese:"
        '
        'editCIN_EUR
        '
        Me.editCIN_EUR.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.editCIN_EUR.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCIN_EUR.Location = New System.Drawing.Point(268, 58)
        Me.editCIN_EUR.MaxLength = 2
        Me.editCIN_EUR.Name = "editCIN_EUR"
        Me.editCIN_EUR.Size = New System.Drawing.Size(23, 21)
        Me.editCIN_EUR.TabIndex = 6
        Me.editCIN_EUR.TextAlignment = Janus.Windows.GridEX.TextAlignment.Near
        Me.editCIN_EUR.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(157, 64)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(34, 16)
    End Sub

End Class
End Namespace
