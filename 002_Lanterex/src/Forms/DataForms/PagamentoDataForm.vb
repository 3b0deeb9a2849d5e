' Payment data form class; declares no members or overrides here.
Namespace Forms.DataForms
Public Class PagamentoDataForm
End Class
End Namespace
