' Edit box for an account code typed in dotted form and stored in the database as fixed-width
' five-character segments. SetBinding wires Text_Format, which turns the stored value into dotted
' text, and Text_Parse, which runs ValidateConto and writes back InnerConto or an empty string.
' ValidateConto checks the code against the views mDataSource and mConti and leaves its message in
' ErrorDescrition. The ellipsis button opens the context menu, and MenuClick fills the text from
' the chosen parent account through DataProvider.NewContoPartitario.
Imports Lanterex.Tools.GenericTools

Namespace Forms
    Friend Class ContoPartitario
        Inherits Janus.Windows.GridEX.EditControls.EditBox
        ''' <summary>
        ''' Searched with Find for both the parent code and the full code, so its sort key must be
        ''' the account code; MenuClick also reads its Conto column by row position.
        ''' </summary>
        Private mDataSource As System.Data.DataView 'clienti e fornitori
        ''' <summary>
        ''' Accounts waiting to be saved; ValidateConto searches them for duplicates and compares
        ''' their Id column.
        ''' </summary>
        Private mConti As System.Data.DataView   'conti
        Private mErrDescription As String
        Private mPartitario As Enums.PianoDeiConti.TipoConto = Enums.PianoDeiConti.TipoConto.PC_Clienti
        Private mMenu As New System.Windows.Forms.ContextMenu

        Public Sub New()

            ' La chiamata è richiesta dalla finestra di progettazione.
            InitializeComponent()

            ' Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent
            Me.ButtonStyle = Janus.Windows.GridEX.EditControls.EditButtonStyle.Ellipsis
        End Sub

#Region "Properties"

        Public Overloads Property [ReadOnly]() As Boolean
            Get
                Return MyBase.ReadOnly
            End Get
            Set(ByVal Value As Boolean)
                MyBase.ReadOnly = Value
                ' Clearing the menu stops the ellipsis button from offering choices; setting False
                ' leaves ContextMenu as it is.
                If Value Then Me.ContextMenu = Nothing
            End Set
        End Property
#End Region

        Private Sub MenuClick(ByVal sender As Object, ByVal e As System.EventArgs)
            If mConti Is Nothing Then Throw New ApplicationException("ContoPartitario|MenuClick: TipoPartitario must be set first.")
            Dim tmpVal As String
            ' Menu items are offset by one against the view rows, so item 1 maps to row 0.
            tmpVal = mDataSource(DirectCast(sender, System.Windows.Forms.MenuItem).Index - 1).Item("Conto")

            'proprieta text
            Me.Text = DataProvider.NewContoPartitario(Me.TipoPartitario, tmpVal)
            'seleziono il testo
            Me.SelectAll()
        End Sub


        ''' <summary>
        ''' Earlier bindings are dropped first, so a repeated call replaces the Text binding instead
        ''' of adding a second one.
        ''' </summary>
        Public Overloads Sub SetBinding(ByVal dataSource As Object, ByVal dataMember As String)
            'rimuovo il data binding eventualmente gia' inizializzato
            MyBase.DataBindings.Clear()
            'assegno dataproperty
            Dim tmpBinding As New Binding("Text", dataSource, dataMember)
            AddHandler tmpBinding.Format, New ConvertEventHandler(AddressOf Text_Format)
            AddHandler tmpBinding.Parse, New ConvertEventHandler(AddressOf Text_Parse)
            MyBase.DataBindings.Add(tmpBinding)
        End Sub

        ''' <summary>
        ''' Reads the stored code five characters at a time and trims each chunk, so "   12  345" is
        ''' shown as "12.345"; characters after the last full chunk are not read, and DBNull or
        ''' empty values pass through unchanged.
        ''' </summary>
        Private Sub Text_Format(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs)
            Dim tmpSource, tmpVal As String
            If e.Value IsNot DBNull.Value Then
                tmpSource = e.Value
                If tmpSource <> "" Then
                    For i As Int16 = 0 To Len(tmpSource) - 5 Step 5
                        tmpVal &= Trim(tmpSource.Substring(i, 5))
                        If i < tmpSource.Length - 5 Then tmpVal &= "."
                    Next
                    e.Value = tmpVal
                End If
            End If
        End Sub
        ''' <summary>
        ''' An invalid code reaches the source as an empty string, and the reason stays in
        ''' ErrorDescrition.
        ''' </summary>
        Private Sub Text_Parse(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs)
            If ValidateConto() Then
                e.Value = InnerConto
            Else
                e.Value = ""
            End If
        End Sub
        ''' <summary>
        ''' Inverse of Text_Format: each dot-separated part is left-padded with spaces to five
        ''' characters, so "12.345" becomes "   12  345"; a part longer than five is kept whole.
        ''' </summary>
        Friend ReadOnly Property InnerConto() As String
            Get
                'trasformo da .-- formato database a .
                Dim tmpVal As String
                If Not String.IsNullOrEmpty(Text) Then
                    For Each tmpConto As String In Text.Split(New Char() {"."c})
                        tmpVal &= tmpConto.PadLeft(5)
                    Next
                    Return tmpVal
                Else
                    Return ""
                End If
            End Get
        End Property

        Friend ReadOnly Property ErrorDescrition() As String
            Get
                Return mErrDescription
            End Get
        End Property
        ''' <summary>
        ''' Empty text is accepted. Otherwise the parent code (all but the last five characters)
        ''' must exist in mDataSource with TipoConto equal to TipoPartitario. The full code must
        ''' also be absent from mDataSource, and if it is found in mConti, that row must carry the
        ''' bound record's Id. Every outcome sets mErrDescription.
        ''' </summary>
        Friend Function ValidateConto() As Boolean
            Dim mIdx As Int32
            Dim mContoPartitario As String
            'ricostruisco codice cliente solo se l'utente ha completato correttamente codicecliente interno
            Dim innerConto As String = Me.InnerConto
            If innerConto <> "" Then
                'controllo se contiene il cliente
                If innerConto.Length > 5 Then
                    mContoPartitario = innerConto.Substring(0, innerConto.Length - 5)
                Else
                    mErrDescription = "Cliente o fornitore devono dipendere da un conto partitario"
                    Return False
                End If
                mIdx = mDataSource.Find(mContoPartitario)
                If mIdx <> -1 Then
                    'devo controllare sia un conto partitario del tipo richiesto
                    If CInt(mDataSource(mIdx).Item("TipoConto")) = Me.TipoPartitario Then
                        'controllo che il partitario non sia gia' presente
                        mIdx = mDataSource.Find(innerConto)
                        If mIdx <> -1 Then
                            mErrDescription = "Il conto deve essere univoco."
                            Return False
                        Else
                            'controllo anche i conti in attesa di essere salvati
                            mIdx = mConti.Find(innerConto)
                            If mIdx <> -1 Then
                                'controllo che non sia lo stesso conto gia' salvato
                                If CType(Me.DataBindings(0).DataSource, DataView)(0).Item("Id") <> mConti(mIdx).Item("Id") Then
                                    mErrDescription = "Il conto deve essere univoco."
                                    Return False
                                Else
                                    mErrDescription = ""
                                    Return True
                                End If
                            End If
                            mErrDescription = ""
                            Return True
                        End If
                    Else
                        mErrDescription = "Il partitario deve essere del tipo " & GetTipo()
                        Return False
                    End If
                Else
                    mErrDescription = "Cliente o fornitore devono dipendere da un conto partitario"
                    Return False
                End If
            Else
                mErrDescription = ""
                Return True
            End If
        End Function
        Friend Property TipoPartitario() As Enums.PianoDeiConti.TipoConto
            Get
                Return mPartitario
            End Get
            Set(ByVal value As Enums.PianoDeiConti.TipoConto)
                mPartitario = value
            End Set
        End Property

        ''' <summary>
        ''' The mouse position is converted to client coordinates so the menu opens under the
        ''' cursor; nothing happens while read-only.
        ''' </summary>
        Private Sub ContoPartitario_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ButtonClick
            If Not Me.ReadOnly Then
                Dim tmpPoint As Point
                tmpPoint = Me.PointToClient(System.Windows.Forms.Cursor.Position)
                Me.ContextMenu.Show(Me, New Point(tmpPoint.X, tmpPoint.Y))
            End If
        End Sub
        ''' <summary>
        ''' For any type other than clients or suppliers no branch returns, so the result is Nothing
        ''' and the message ends after "del tipo ".
        ''' </summary>
        Private Function GetTipo() As String
            If Me.TipoPartitario = Enums.PianoDeiConti.TipoConto.PC_Clienti Then
                Return "Partitari clienti"
            ElseIf Me.TipoPartitario = Enums.PianoDeiConti.TipoConto.PC_Fornitori Then
                Return "Partitari fornitori"
            End If
        End Function
    End Class
End Namespace
