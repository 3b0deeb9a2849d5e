Imports Lanterex.Maintenance

''' <summary>
''' "Esegui compattazione e ripristino dei dati" run on a company twice while frmMain stays open.
''' </summary>
<Collection("frmMain")>
Public Class RepeatMaintenanceTests

    ''' <summary>
    ''' The same operation runs twice on one open frmMain with no reset in between, so the second
    ''' run shows whether the first left anything behind that breaks it.
    ''' </summary>
    <Fact>
    Public Sub CompactAndRepairTwiceInOneSessionSucceedsBothTimes()
        Using c As New Company()
            Dim ui As New Ui()
            ' Run blocks until its STA thread ends, so ui.Messages holds every message box text by
            ' the time the asserts below read it.
            ui.Run(Sub()
                       Using form As New frmMain()
                           form.Show()
                           Application.DoEvents()
                           Ui.Ctl(Of Janus.Windows.EditControls.UIRadioButton)(form, "rbUtility").Checked = True
                           Ui.Ctl(Of CheckedListBox)(form, "clAziendeUtility").SetItemChecked(0, True)
                           Ui.Ctl(Of Janus.Windows.EditControls.UIComboBox)(form, "cboOperazione").SelectedIndex = 3
                           ' Click invokes the handler by reflection with the form as sender, so
                           ' it sees the radio button, company and operation choices exactly as
                           ' set above.
                           Ui.Click(form, "btnUtility_Click")
                           Ui.Click(form, "btnUtility_Click")
                       End Using
                   End Sub)

            ' No answers are queued, so every box is just closed; the error text must not appear,
            ' and the success text must appear twice, once per run.
            Assert.DoesNotContain("Errore durante la manutenzione degli archivi.", ui.Messages)
            Assert.Equal(2, ui.Messages.Where(Function(m) m.StartsWith("Operazione conclusa con successo")).Count())
        End Using
    End Sub

End Class
