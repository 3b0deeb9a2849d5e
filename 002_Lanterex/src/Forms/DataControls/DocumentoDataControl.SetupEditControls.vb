' Prepares the document edit form for the document kind selected by Feature.Tag. It rebuilds the
' state combo as label/Stato pairs, removes tab pages the kind does not use, and shows, hides and
' places the buttons that pull rows from other documents. It also toggles the PDF and
' electronic-invoice areas and the BIC field, resizing the bank group to match. The Select Case
' branches do not all touch the same controls, so any control a branch skips keeps the state it
' had before the call. Tab pages removed here are never re-added, so repeated calls on one
' instance only ever remove more pages.
Imports Lanterex.Controls
Imports Janus.Windows.EditControls
Imports Lanterex.Enums.Documenti
Imports Lanterex.Features

Namespace Forms.DataControls

    Partial Public Class DocumentoDataControl
        Inherits DataControl

        ''' <summary>
        ''' Takes no parameters and reads only Feature.Tag, so the form must already hold the tag
        ''' for the document kind before this runs. Every control it touches must exist, or the
        ''' first access throws.
        ''' </summary>
        Private Sub SetupEditControls()
            ' Layout stays suspended until the matching ResumeLayout at the end. The many Left,
            ' Height and Visible changes below then cause one layout pass instead of one per
            ' assignment.
            Me.SuspendLayout()

            ' The combo is emptied before any branch adds to it, so each call builds the state
            ' list from scratch. Without this, a second call would append duplicate Bozza/Emesso
            ' entries after the first set.
            Me.cboStato.Items.Clear()

            ' Each branch matches one ExtendedList value. A tag that matches no case, as well as
            ' the two empty cases at the end, leaves the state combo empty and every other control
            ' as it was.
            Select Case Feature.Tag
                Case ExtendedList.FattureRicevute

                    ' Each Add pairs the text shown to the user with the Stato value the item
                    ' carries.
                    With cboStato.Items
                        .Add("Bozza", Stato.InBozza)
                        .Add("Emesso", Stato.Emesso)
                    End With
                    ' TabPages.Remove detaches the page from the tab control. Nothing in this
                    ' method puts it back, so the page stays gone for any later call on the same
                    ' instance.
                    tabDocumento.TabPages.Remove(tabSpedizione)

                    ' The Enasarco group is hidden here and shown only by the
                    ' NoteDiCreditoEnasarco and RicevutaFiscale branches.
                    Me.gbEnasarco.Visible = False
                    Me.gbRitenuta.Text = "Ritenuta acconto"
                    Me.tabRitenuta.Text = "Ritenuta"
                    ' Assigning the integer 100 to Text converts it to the string "100", so the
                    ' ritenuta base starts at the full amount.
                    Me.editRitenutaSuImponibile.Text = 100

                    ' Hides every control in gbRitenuta except the four whose names are listed.
                    ' The match is by Name string, so renaming one of those four would hide it
                    ' too. The empty Then branch leaves the four as they are; it does not force
                    ' them visible.
                    For Each c As Control In gbRitenuta.Controls
                        If c.Name = "editRitenuta" OrElse
                           c.Name = "editRitenutaSuImponibile" OrElse
                           c.Name = "lblRitenuta" OrElse
                           c.Name = "lblRitenutaSu" Then

                        Else
                            c.Visible = False
                        End If
                    Next

                    ' Button slots sit at Left 8, 90, 172, 254 and 336, each 82 pixels apart. Here
                    ' Preventivi takes the third slot (172), Acconti the fourth (254) and ProForma
                    ' the fifth (336). DDT and Ordini are shown without a Left, so they keep their
                    ' current positions.
                    Me.btnCollegaFatture.Visible = False
                    Me.btnDDT.Visible = True
                    Me.btnOrdini.Visible = True
                    Me.btnPreventivi.Left = 172
                    Me.btnPreventivi.Visible = True
                    Me.btnAcconti.Left = 254
                    Me.btnAcconti.Visible = True
                    Me.btnProForma.Left = 336
                    Me.btnProForma.Visible = True
                    Me.btnResi.Visible = False
                    ' TabVisible hides a page while keeping it in the tab collection. Unlike
                    ' TabPages.Remove, a later branch can show it again.
                    Me.tabPDF.TabVisible = False
                    Me.tabFE.TabVisible = True
                    Me.gbFatturaElettronica.Visible = True
                    gbValidità.Visible = False
                    Me.editBIC.Visible = True
                    Me.lblBIC.Visible = True
                    ' The bank group is 138 high when the BIC row is visible. It is 121 in the
                    ' Proforma and PreventiviInterno branches, which hide editBIC and lblBIC, a
                    ' difference of 17 pixels for that row.
                    Me.gbBanca.Height = 138

                ' Purchase invoices drop both the shipping and the ritenuta tabs and keep the PDF
                ' and electronic-invoice areas visible.
                Case ExtendedList.FattureAcquisto
                    Me.tabPDF.TabVisible = True

                    With cboStato.Items
                        .Add("Bozza", Stato.InBozza)
                        .Add("Emesso", Stato.Emesso)
                    End With
                    tabDocumento.TabPages.Remove(tabSpedizione)

                    ' The caption change is never reverted by this method, so "Fornitori" remains
                    ' if a later call selects a different branch.
                    Me.gbAnagrafica.Text = "Fornitori"
                    Me.tabDocumento.TabPages.Remove(tabRitenuta)
                    Me.btnDDT.Visible = True
                    Me.btnOrdini.Visible = True
                    ' Acconti moves to the third slot (172) and CollegaFatture to the fourth
                    ' (254). DDT and Ordini keep their current Left.
                    Me.btnAcconti.Left = 172
                    Me.btnAcconti.Visible = True
                    Me.btnCollegaFatture.Left = 254
                    Me.btnCollegaFatture.Visible = True
                    Me.btnPreventivi.Visible = False
                    Me.btnResi.Visible = False
                    Me.btnProForma.Visible = False
                    gbValidità.Visible = False
                    Me.tabFE.TabVisible = True
                    Me.gbFatturaElettronica.Visible = True
                    Me.editBIC.Visible = True
                    Me.lblBIC.Visible = True
                    Me.gbBanca.Height = 138

                ' Unlike the other invoice branches, this keeps the shipping tab and removes only
                ' the ritenuta tab.
                Case ExtendedList.FattureCorrispettivi
                    With cboStato.Items
                        .Add("Bozza", Stato.InBozza)
                        .Add("Emesso", Stato.Emesso)
                    End With
                    tabDocumento.TabPages.Remove(tabRitenuta)

                    Me.gbAnagrafica.Text = "Fornitori"
                    Me.btnCollegaFatture.Visible = False
                    ' Ordini takes the first slot (8) and Acconti the second (90), leaving no gap
                    ' where the hidden DDT button would be.
                    Me.btnOrdini.Left = 8
                    Me.btnOrdini.Visible = True
                    Me.btnDDT.Visible = False
                    Me.btnPreventivi.Visible = False
                    Me.btnAcconti.Left = 90
                    Me.btnAcconti.Visible = True
                    Me.btnProForma.Visible = False
                    gbValidità.Visible = False
                    Me.tabPDF.TabVisible = True
                    Me.tabFE.TabVisible = True
                    Me.gbFatturaElettronica.Visible = True
                    Me.editBIC.Visible = True
                    Me.lblBIC.Visible = True
                    Me.gbBanca.Height = 138

                ' Supplier orders offer four states; they are the only branch with Non fatturare.
                ' The brackets around NonFatturare are VB escaped-identifier syntax and do not
                ' change the value.
                Case ExtendedList.OrdiniFornitore
                    With cboStato.Items
                        .Add("Bozza", Stato.InBozza)
                        .Add("Emesso", Stato.Emesso)
                        .Add("Fatturato", Stato.Fatturato)
                        .Add("Non fatturare", Stato.[NonFatturare])
                    End With
                    ' The shipping tab stays and only the ritenuta tab is removed.
                    tabDocumento.TabPages.Remove(tabRitenuta)

                    Me.btnCollegaFatture.Visible = False
                    Me.btnOrdini.Left = 8
                    Me.btnOrdini.Visible = True
                    ' Ordini takes slot 1 (8) and Preventivi slot 2 (90). All other import buttons
                    ' are hidden.
                    Me.btnPreventivi.Left = 90
                    Me.btnPreventivi.Visible = True
                    Me.btnAcconti.Visible = False
                    Me.btnProForma.Visible = False
                    Me.btnDDT.Visible = False
                    Me.btnResi.Visible = False
                    gbValidità.Visible = False
                    ' Neither the PDF tab nor the electronic-invoice area is offered for this
                    ' kind.
                    tabPDF.TabVisible = False
                    tabFE.TabVisible = False
                    gbFatturaElettronica.Visible = False
                    Me.editBIC.Visible = True
                    Me.lblBIC.Visible = True
                    Me.gbBanca.Height = 138

                ' Supplier quotes have three states ending in Fatturato. Ordini is placed in slot
                ' 2 (90), while Preventivi is shown without a Left and keeps whatever position it
                ' had.
                Case ExtendedList.PreventiviFornitore
                    With cboStato.Items
                        .Add("Bozza", Stato.InBozza)
                        .Add("Emesso", Stato.Emesso)
                        .Add("Fatturato", Stato.Fatturato)
                    End With
                    tabDocumento.TabPages.Remove(tabRitenuta)
                    Me.gbAnagrafica.Text = "Fornitori"
                    Me.btnCollegaFatture.Visible = False
                    Me.btnDDT.Visible = False
                    Me.btnOrdini.Left = 90
                    Me.btnOrdini.Visible = True
                    Me.btnPreventivi.Visible = True
                    Me.btnAcconti.Visible = False
                    Me.btnProForma.Visible = False
                    Me.btnResi.Visible = False
                    gbValidità.Visible = False
                    Me.tabPDF.TabVisible = True
                    Me.tabFE.TabVisible = False
                    Me.gbFatturaElettronica.Visible = False
                    Me.editBIC.Visible = True
                    Me.lblBIC.Visible = True
                    Me.gbBanca.Height = 138

                ' Both the shipping and ritenuta tabs are removed, and every import button is
                ' hidden, so no rows can be pulled from other documents through these buttons.
                Case ExtendedList.NotePerFatturaFornitore
                    With cboStato.Items
                        .Add("Bozza", Stato.InBozza)
                        .Add("Emesso", Stato.Emesso)
                        ' "Scontata in fattura" appears only in this branch and the next one.
                        .Add("Scontata in fattura", Stato.ScontataInFattura)
                    End With

                    tabDocumento.TabPages.Remove(tabSpedizione)
                    tabDocumento.TabPages.Remove(tabRitenuta)

                    btnCollegaFatture.Visible = False
                    Me.btnPreventivi.Visible = False
                    Me.btnAcconti.Visible = False
                    Me.btnDDT.Visible = False
                    Me.btnProForma.Visible = False
                    Me.btnOrdini.Visible = False
                    Me.btnResi.Visible = False
                    gbValidità.Visible = False
                    Me.tabPDF.TabVisible = False
                    Me.tabFE.TabVisible = True
                    Me.gbFatturaElettronica.Visible = True
                    Me.editBIC.Visible = True
                    Me.lblBIC.Visible = True
                    Me.gbBanca.Height = 138

                ' Same as the previous branch except for the "Fornitori" caption and the PDF tab,
                ' which is visible here.
                Case ExtendedList.NotePerFatturaFornitoreDiretto
                    With cboStato.Items
                        .Add("Bozza", Stato.InBozza)
                        .Add("Emesso", Stato.Emesso)
                        .Add("Scontata in fattura", Stato.ScontataInFattura)
                    End With
                    Me.tabDocumento.TabPages.Remove(tabSpedizione)
                    Me.tabDocumento.TabPages.Remove(tabRitenuta)
                    Me.gbAnagrafica.Text = "Fornitori"
                    Me.btnCollegaFatture.Visible = False
                    Me.btnPreventivi.Visible = False
                    Me.btnAcconti.Visible = False
                    Me.btnDDT.Visible = False
                    Me.btnOrdini.Visible = False
                    Me.btnProForma.Visible = False
                    Me.btnResi.Visible = False
                    gbValidità.Visible = False
                    Me.tabPDF.TabVisible = True
                    Me.tabFE.TabVisible = True
                    Me.gbFatturaElettronica.Visible = True
                    Me.editBIC.Visible = True
                    Me.lblBIC.Visible = True
                    Me.gbBanca.Height = 138

                ' Keeps the shipping tab, unlike the ND branch below, but reduces the ritenuta
                ' group to the same four controls as the received-invoice branch.
                Case ExtendedList.FattureAccompagnateNC
                    With cboStato.Items
                        .Add("Bozza", Stato.InBozza)
                        .Add("Emesso", Stato.Emesso)
                    End With
                    Me.gbRitenuta.Text = "Ritenuta acconto"
                    Me.tabRitenuta.Text = "Ritenuta"
                    ' "100" again, as in FattureRicevute.
                    Me.editRitenutaSuImponibile.Text = 100
                    Me.btnCollegaFatture.Visible = False

                    ' The same name-based filter as above, leaving only the ritenuta rate and base
                    ' fields with their labels.
                    For Each c As Control In gbRitenuta.Controls
                        If c.Name = "editRitenuta" OrElse
                           c.Name = "editRitenutaSuImponibile" OrElse
                           c.Name = "lblRitenuta" OrElse
                           c.Name = "lblRitenutaSu" Then

                        Else
                            c.Visible = False
                        End If
                    Next

                    ' Four buttons fill slots 1 to 4 in order: Ordini 8, Preventivi 90, Acconti
                    ' 172, ProForma 254.
                    Me.btnOrdini.Left = 8
                    Me.btnOrdini.Visible = True
                    Me.btnPreventivi.Left = 90
                    Me.btnPreventivi.Visible = True
                    Me.btnAcconti.Left = 172
                    Me.btnAcconti.Visible = True
                    Me.btnProForma.Left = 254
                    Me.btnProForma.Visible = True

                    ' btnResi is explicitly hidden here, whereas the ND branch below leaves it
                    ' untouched.
                    Me.btnDDT.Visible = False
                    Me.btnResi.Visible = False
                    gbValidità.Visible = False
                    Me.tabPDF.TabVisible = False
                    Me.tabFE.TabVisible = True
                    Me.gbFatturaElettronica.Visible = True
                    Me.editBIC.Visible = True
                    Me.lblBIC.Visible = True
                    Me.gbBanca.Height = 138

                ' Matches the NC branch except that it removes the shipping tab and does not set
                ' btnResi. btnResi therefore keeps its visibility from before the call.
                Case ExtendedList.FattureAccompagnateND
                    With cboStato.Items
                        .Add("Bozza", Stato.InBozza)
                        .Add("Emesso", Stato.Emesso)
                    End With
                    Me.tabDocumento.TabPages.Remove(tabSpedizione)
                    Me.gbRitenuta.Text = "Ritenuta acconto"
                    Me.tabRitenuta.Text = "Ritenuta"
                    Me.editRitenutaSuImponibile.Text = 100
                    Me.btnCollegaFatture.Visible = False

                    For Each c As Control In gbRitenuta.Controls
                        If c.Name = "editRitenuta" OrElse
                           c.Name = "editRitenutaSuImponibile" OrElse
                           c.Name = "lblRitenuta" OrElse
                           c.Name = "lblRitenutaSu" Then

                        Else
                            c.Visible = False
                        End If
                    Next

                    ' Same four-slot layout as the NC branch.
                    Me.btnOrdini.Left = 8
                    Me.btnOrdini.Visible = True
                    Me.btnPreventivi.Left = 90
                    Me.btnPreventivi.Visible = True
                    Me.btnAcconti.Left = 172
                    Me.btnAcconti.Visible = True
                    Me.btnProForma.Left = 254
                    Me.btnProForma.Visible = True
                    Me.btnDDT.Visible = False

                    gbValidità.Visible = False
                    Me.tabPDF.TabVisible = False
                    Me.tabFE.TabVisible = True
                    Me.gbFatturaElettronica.Visible = True
                    Me.editBIC.Visible = True
                    Me.lblBIC.Visible = True
                    Me.gbBanca.Height = 138

                ' Credit notes show only CollegaFatture, moved to the first slot (8), so the
                ' credit note can be linked to the invoices it refers to.
                Case ExtendedList.NoteDiCredito
                    With cboStato.Items
                        .Add("Bozza", Stato.InBozza)
                        .Add("Emesso", Stato.Emesso)
                    End With
                    Me.tabDocumento.TabPages.Remove(tabSpedizione)
                    Me.gbRitenuta.Text = "Ritenuta acconto"
                    Me.tabRitenuta.Text = "Ritenuta"
                    Me.editRitenutaSuImponibile.Text = 100

                    ' The same four-control filter used by the other ritenuta branches.
                    For Each c As Control In gbRitenuta.Controls
                        If c.Name = "editRitenuta" OrElse
                           c.Name = "editRitenutaSuImponibile" OrElse
                           c.Name = "lblRitenuta" OrElse
                           c.Name = "lblRitenutaSu" Then

                        Else
                            c.Visible = False
                        End If
                    Next

                    ' Visible is set before Left here. The order does not matter, since layout is
                    ' suspended until the end of the method.
                    Me.btnCollegaFatture.Visible = True
                    Me.btnCollegaFatture.Left = 8
                    Me.btnPreventivi.Visible = False
                    Me.btnOrdini.Visible = False
                    Me.btnAcconti.Visible = False
                    Me.btnDDT.Visible = False
                    Me.btnProForma.Visible = False
                    Me.btnResi.Visible = False
                    gbValidità.Visible = False
                    Me.tabPDF.TabVisible = False
                    Me.tabFE.TabVisible = True
                    Me.gbFatturaElettronica.Visible = True
                    Me.editBIC.Visible = True
                    Me.lblBIC.Visible = True
                    Me.gbBanca.Height = 138

                ' Internal purchase requests remove both the shipping and ritenuta tabs and hide
                ' every import button.
                Case ExtendedList.RichiesteAcquistiInterno

                    With cboStato.Items
                        .Add("Bozza", Stato.InBozza)
                        .Add("Emesso", Stato.Emesso)
                    End With
                    Me.tabDocumento.TabPages.Remove(tabSpedizione)
                    Me.gbAnagrafica.Text = "Fornitori"
                    Me.tabDocumento.TabPages.Remove(tabRitenuta)
                    Me.btnCollegaFatture.Visible = False
                    Me.btnPreventivi.Visible = False
                    Me.btnOrdini.Visible = False
                    Me.btnAcconti.Visible = False
                    Me.btnDDT.Visible = False
                    Me.btnProForma.Visible = False
                    Me.btnResi.Visible = False
                    gbValidità.Visible = False
                    Me.tabPDF.TabVisible = True
                    Me.tabFE.TabVisible = True
                    Me.gbFatturaElettronica.Visible = True
                    Me.editBIC.Visible = True
                    Me.lblBIC.Visible = True
                    Me.gbBanca.Height = 138

                ' Configured the same way as RichiesteAcquistiInterno: no shipping or ritenuta tab
                ' and no import buttons.
                Case ExtendedList.RichiesteOrdini

                    With cboStato.Items
                        .Add("Bozza", Stato.InBozza)
                        .Add("Emesso", Stato.Emesso)
                    End With
                    Me.tabDocumento.TabPages.Remove(tabSpedizione)
                    Me.gbAnagrafica.Text = "Fornitori"
                    Me.tabDocumento.TabPages.Remove(tabRitenuta)
                    Me.btnCollegaFatture.Visible = False
                    Me.btnPreventivi.Visible = False
                    Me.btnOrdini.Visible = False
                    Me.btnAcconti.Visible = False
                    Me.btnProForma.Visible = False
                    Me.btnDDT.Visible = False
                    Me.btnResi.Visible = False
                    gbValidità.Visible = False
                    Me.tabPDF.TabVisible = True
                    Me.tabFE.TabVisible = True
                    Me.gbFatturaElettronica.Visible = True
                    Me.editBIC.Visible = True
                    Me.lblBIC.Visible = True
                    Me.gbBanca.Height = 138

                ' Return credit notes show CollegaFatture in slot 2 (90) and btnResi. btnResi has
                ' no Left assignment here, so it keeps its existing position.
                Case ExtendedList.NoteDiCreditoReso
                    With cboStato.Items
                        .Add("Bozza", Stato.InBozza)
                        .Add("Emesso", Stato.Emesso)
                    End With
                    Me.tabDocumento.TabPages.Remove(tabSpedizione)
                    Me.gbRitenuta.Text = "Ritenuta acconto"
                    Me.tabRitenuta.Text = "Ritenuta"
                    Me.editRitenutaSuImponibile.Text = 100

                    For Each c As Control In gbRitenuta.Controls
                        If c.Name = "editRitenuta" OrElse
                           c.Name = "editRitenutaSuImponibile" OrElse
                           c.Name = "lblRitenuta" OrElse
                           c.Name = "lblRitenutaSu" Then

                        Else
                            c.Visible = False
                        End If
                    Next

                    ' If btnResi sits in slot 1, CollegaFatture at 90 lands directly beside it.
                    Me.btnCollegaFatture.Visible = True
                    Me.btnCollegaFatture.Left = 90
                    Me.btnResi.Visible = True
                    Me.btnPreventivi.Visible = False
                    Me.btnOrdini.Visible = False
                    Me.btnAcconti.Visible = False
                    Me.btnProForma.Visible = False
                    Me.btnDDT.Visible = False
                    gbValidità.Visible = False
                    Me.tabPDF.TabVisible = False
                    Me.tabFE.TabVisible = True
                    Me.gbFatturaElettronica.Visible = True
                    Me.editBIC.Visible = True
                    Me.lblBIC.Visible = True
                    Me.gbBanca.Height = 138

                ' Pro forma documents use Chiuso instead of Emesso as the second state. They are
                ' one of only two kinds that show the validity group.
                Case ExtendedList.Proforma
                    With cboStato.Items
                        .Add("Bozza", Stato.InBozza)
                        .Add("Chiuso", Stato.Chiuso)
                    End With
                    Me.tabDocumento.TabPages.Remove(tabRitenuta)
                    Me.btnCollegaFatture.Visible = False
                    Me.btnPreventivi.Visible = True
                    Me.btnOrdini.Visible = False
                    Me.btnAcconti.Visible = False
                    Me.btnProForma.Visible = False
                    Me.btnDDT.Visible = False
                    Me.btnResi.Visible = False
                    gbValidità.Visible = True
                    Me.tabPDF.TabVisible = False
                    Me.tabFE.TabVisible = False
                    Me.gbFatturaElettronica.Visible = False
                    ' Hiding the BIC row goes together with shrinking the bank group to 121 below.
                    ' Changing one without the other would leave a gap or clip the group.
                    Me.editBIC.Visible = False
                    Me.lblBIC.Visible = False
                    Me.gbBanca.Height = 121


                ' Like Proforma, but with the "Fornitori" caption, the PDF tab visible and the
                ' Preventivi button hidden.
                Case ExtendedList.PreventiviInterno
                    With cboStato.Items
                        .Add("Bozza", Stato.InBozza)
                        .Add("Chiuso", Stato.Chiuso)
                    End With
                    Me.tabDocumento.TabPages.Remove(tabRitenuta)
                    Me.gbAnagrafica.Text = "Fornitori"
                    Me.btnCollegaFatture.Visible = False
                    Me.btnPreventivi.Visible = False
                    Me.btnOrdini.Visible = False
                    Me.btnProForma.Visible = False
                    Me.btnAcconti.Visible = False
                    Me.btnDDT.Visible = False
                    Me.btnResi.Visible = False
                    ' gbValidità is made visible only here and in the Proforma branch; every other
                    ' branch that sets it hides it.
                    gbValidità.Visible = True
                    Me.tabPDF.TabVisible = True
                    Me.tabFE.TabVisible = False
                    Me.gbFatturaElettronica.Visible = False
                    Me.editBIC.Visible = False
                    Me.lblBIC.Visible = False
                    Me.gbBanca.Height = 121

                ' The first label reads "Da evadere" but stores Stato.InBozza. The saved value is
                ' therefore the same as a draft in the other kinds, even though the text differs.
                Case ExtendedList.NotePerFatturaConsegnato
                    With cboStato.Items
                        .Add("Da evadere", Stato.InBozza)
                        .Add("Parzialmente evaso", Stato.ParzialmenteEvaso)
                        .Add("Evaso", Stato.Evaso)
                        .Add("Annullato", Stato.Annullato)
                    End With

                    ' The shipping tab stays and only the ritenuta tab is removed.
                    Me.tabDocumento.TabPages.Remove(tabRitenuta)

                    Me.btnCollegaFatture.Visible = False
                    ' Preventivi is the only import button and takes slot 1 (8).
                    Me.btnPreventivi.Left = 8
                    Me.btnPreventivi.Visible = True
                    Me.btnOrdini.Visible = False
                    Me.btnAcconti.Visible = False
                    Me.btnProForma.Visible = False
                    Me.btnDDT.Visible = False
                    Me.btnResi.Visible = False
                    gbValidità.Visible = False
                    Me.tabPDF.TabVisible = False
                    Me.tabFE.TabVisible = False
                    Me.gbFatturaElettronica.Visible = False
                    Me.editBIC.Visible = True
                    Me.lblBIC.Visible = True
                    Me.gbBanca.Height = 138

                ' Same state list and button layout as NotePerFatturaConsegnato. It differs in the
                ' "Fornitori" caption and the visible PDF tab.
                Case ExtendedList.NotePerFatturaDiretto
                    With cboStato.Items
                        .Add("Da evadere", Stato.InBozza)
                        .Add("Parzialmente evaso", Stato.ParzialmenteEvaso)
                        .Add("Evaso", Stato.Evaso)
                        .Add("Annullato", Stato.Annullato)
                    End With

                    Me.tabDocumento.TabPages.Remove(tabRitenuta)
                    Me.gbAnagrafica.Text = "Fornitori"

                    Me.btnCollegaFatture.Visible = False
                    Me.btnPreventivi.Left = 8
                    Me.btnPreventivi.Visible = True
                    Me.btnOrdini.Visible = False
                    Me.btnAcconti.Visible = False
                    Me.btnProForma.Visible = False
                    Me.btnDDT.Visible = False
                    Me.btnResi.Visible = False
                    gbValidità.Visible = False
                    Me.tabPDF.TabVisible = True
                    Me.tabFE.TabVisible = False
                    Me.gbFatturaElettronica.Visible = False
                    Me.editBIC.Visible = True
                    Me.lblBIC.Visible = True
                    Me.gbBanca.Height = 138

                ' Enasarco credit notes show the Enasarco group and the full ritenuta group, with
                ' captions widened to name both the withholding and the pension fund.
                Case ExtendedList.NoteDiCreditoEnasarco
                    With cboStato.Items
                        .Add("Bozza", Stato.InBozza)
                        .Add("Emesso", Stato.Emesso)
                    End With
                    Me.tabDocumento.TabPages.Remove(tabSpedizione)
                    Me.btnCollegaFatture.Visible = False
                    Me.gbEnasarco.Visible = True
                    Me.gbRitenuta.Text = "Ritenuta acconto/Cassa previdenziale"
                    Me.tabRitenuta.Text = "Ritenuta/Enasarco"


                    ' Makes every control in gbRitenuta visible. This undoes any hiding left by an
                    ' earlier call that took one of the filtered ritenuta branches.
                    For Each c As Control In gbRitenuta.Controls
                        c.Visible = True
                    Next


                    ' Same four-slot layout as the FattureAccompagnate branches: 8, 90, 172, 254.
                    Me.btnOrdini.Left = 8
                    Me.btnOrdini.Visible = True
                    Me.btnPreventivi.Left = 90
                    Me.btnPreventivi.Visible = True
                    Me.btnAcconti.Left = 172
                    Me.btnAcconti.Visible = True
                    Me.btnProForma.Left = 254
                    Me.btnProForma.Visible = True
                    Me.btnDDT.Visible = False
                    Me.btnResi.Visible = False
                    gbValidità.Visible = False
                    Me.tabPDF.TabVisible = False
                    Me.tabFE.TabVisible = True
                    Me.gbFatturaElettronica.Visible = True
                    Me.editBIC.Visible = True
                    Me.lblBIC.Visible = True
                    Me.gbBanca.Height = 138

                ' Adds an Accreditato state, which no other branch offers. This branch does not
                ' set gbEnasarco, the ritenuta captions, gbValidità, the BIC row or the bank group
                ' height, so those keep their state from before the call.
                Case ExtendedList.NoteDiCreditoEnasarcoFornitore
                    With cboStato.Items
                        .Add("Bozza", Stato.InBozza)
                        .Add("Emesso", Stato.Emesso)
                        .Add("Accreditato", Stato.Accreditato)
                    End With
                    Me.tabDocumento.TabPages.Remove(tabSpedizione)

                    Me.btnCollegaFatture.Visible = False
                    Me.btnOrdini.Visible = False
                    Me.btnAcconti.Visible = False
                    Me.btnDDT.Visible = False
                    Me.btnProForma.Visible = False
                    Me.btnPreventivi.Visible = False
                    Me.btnResi.Visible = False
                    ' PDF and electronic-invoice areas are both hidden, and all import buttons are
                    ' off.
                    Me.tabPDF.TabVisible = False
                    Me.tabFE.TabVisible = False
                    Me.gbFatturaElettronica.Visible = False

                ' Keeps the ritenuta tab and removes only the shipping tab. It also leaves
                ' gbValidità, the BIC row and the bank height unset.
                Case ExtendedList.NoteCreditoResoFornitore
                    With cboStato.Items
                        .Add("Bozza", Stato.InBozza)
                        .Add("Emesso", Stato.Emesso)
                    End With
                    Me.tabDocumento.TabPages.Remove(tabSpedizione)

                    Me.gbAnagrafica.Text = "Fornitori"
                    Me.btnCollegaFatture.Visible = False
                    ' Ordini takes slot 1 (8) and Acconti slot 2 (90), with every other import
                    ' button hidden.
                    Me.btnOrdini.Left = 8
                    Me.btnOrdini.Visible = True
                    Me.btnAcconti.Left = 90
                    Me.btnAcconti.Visible = True
                    Me.btnProForma.Visible = False
                    Me.btnDDT.Visible = False
                    Me.btnPreventivi.Visible = False
                    Me.btnResi.Visible = False
                    Me.tabPDF.TabVisible = True
                    Me.tabFE.TabVisible = True
                    Me.gbFatturaElettronica.Visible = True

                ' Only one state is added, so the combo offers Bozza alone for this kind.
                Case ExtendedList.RicevutaFiscale
                    Me.cboStato.Items.Add("Bozza", Stato.InBozza)

                    ' Shows the Enasarco group and full ritenuta captions, like
                    ' NoteDiCreditoEnasarco.
                    Me.gbEnasarco.Visible = True
                    Me.gbRitenuta.Text = "Ritenuta acconto/Cassa previdenziale"
                    Me.tabRitenuta.Text = "Ritenuta/Enasarco"
                    Me.btnCollegaFatture.Visible = False

                    ' Every ritenuta control is made visible, reversing any earlier name-based
                    ' filtering.
                    For Each c As Control In gbRitenuta.Controls
                        c.Visible = True
                    Next

                    ' DDT, Ordini and Resi are shown without a Left and keep their current
                    ' positions. Preventivi goes to slot 3 (172) and Acconti to slot 4 (254).
                    Me.btnDDT.Visible = True
                    Me.btnOrdini.Visible = True
                    Me.btnPreventivi.Left = 172
                    Me.btnPreventivi.Visible = True
                    Me.btnProForma.Visible = False
                    Me.btnAcconti.Left = 254
                    Me.btnAcconti.Visible = True
                    Me.btnResi.Visible = True
                    Me.gbValidità.Visible = False
                    Me.tabPDF.TabVisible = False
                    Me.tabFE.TabVisible = False
                    Me.gbFatturaElettronica.Visible = False
                    Me.editBIC.Visible = True
                    Me.lblBIC.Visible = True
                    Me.gbBanca.Height = 138

                ' These two kinds are matched but configure nothing. The only effect of the call
                ' for them is the empty state combo left by the earlier Clear.
                Case ExtendedList.DocumentiTrasporto

                Case ExtendedList.ScontriniFiscali

            End Select

            ' Ends the suspension started at the top and applies the accumulated layout changes in
            ' a single pass.
            Me.ResumeLayout()

        End Sub

    End Class

End Namespace
