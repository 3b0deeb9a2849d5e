' Declares private enumerations inside frmMain that name operations, a save-or-read direction and
' a restore kind, each numbered from 1.
Imports System
Imports System.Windows.Forms
Imports Janus.Windows.EditControls

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Numbering from 1 leaves 0, the default of an unset variable, matching no member.
    ''' </summary>
    Private Enum Operazioni
        decimali = 1
        vincoli = 2
        fatturati = 3
        compatta = 4
        giacenze = 5
        registrazioni = 6
        conti = 7
        costomedio = 8
        causaliiva = 9
    End Enum

    ' Save o Read
    Private Enum SaveRead
        Save = 1
        Read = 2
    End Enum

    ' Nuova o Seleziona
    Private Enum TipoRipristino
        Nuova = 1
        Seleziona = 2
    End Enum

End Class
