Imports System.IO

Public Class Logging
    Private m_isLogging As Boolean = False
    Private m_LogFilePath As String
    Private m_LogFile As StreamWriter
    ''' <summary>
    ''' Replace is exact and case-sensitive, so only text holding this phrase verbatim, spaces
    ''' included, is stripped.
    ''' </summary>
    Private m_EncryptionKey As String = " ENCRYPTION Protection PASSWORD '<password>' "

    ''' <summary>
    ''' Flushes and closes only while a session is open; otherwise it does nothing.
    ''' </summary>
    Public Sub Dispose()
        If IsLogging Then
            m_LogFile.Flush()
            m_LogFile.Close()
        End If
    End Sub
#Region "Properties"
    ''' <summary>
    ''' Get/Set the path of the log file to use
    ''' </summary>
    ''' <value>String path</value>
    ''' <returns>String path</returns>
    Public Property LogFile() As String
        Get
            Return m_LogFilePath
        End Get
        Set(ByVal value As String)
            m_LogFilePath = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean flag indicating whether or not logging has been turned on
    ''' </summary>
    ''' <value>Boolean value indicating whether or not logging is enabled</value>
    ''' <returns>Boolean value indicating whether or not logging is enabled</returns>
    Public Property IsLogging() As Boolean
        Get
            Return m_isLogging
        End Get
        Private Set(ByVal value As Boolean)
            m_isLogging = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Start the logging process
    ''' </summary>
    ''' <remarks>If LogFile property is empty, then an exception is thrown</remarks>
    Public Sub Start()
        'Only allow a start if logging had not already started
        If Not IsLogging Then
            'If log file is missing, then throw exception
            If String.IsNullOrEmpty(LogFile) Then Throw New LogFilePropertyMissingException
            'Open a (new) log file
            m_LogFile = New StreamWriter(m_LogFilePath, False)

            'Write log entry with start time and date
            m_LogFile.WriteLine()
            ' IsLogging turns on only after the file opens and this header is written, so a
            ' failure here leaves logging off.
            m_LogFile.WriteLine("-------------------------------")
            ' Time and date formats follow the current culture.
            m_LogFile.WriteLine(String.Format("Log started at {0} {1}", Now.ToLongTimeString, Now.ToShortDateString))
            m_LogFile.WriteLine("-------------------------------")

            'Flag the class as now logging
            IsLogging = True
        End If
    End Sub

    ''' <summary>
    ''' End the logging process
    ''' </summary>
    ''' <remarks>Write an End to the log</remarks>
    Public Sub EndLogging()
        ' Safe to call repeatedly; the flag is cleared either way.
        If IsLogging Then
            m_LogFile.WriteLine(String.Format("Log end at {0} {1}", Now.ToLongTimeString, Now.ToShortDateString))
            m_LogFile.WriteLine("-------------------------------")
            m_LogFile.Flush()
            m_LogFile.Close()
        End If
        IsLogging = False
    End Sub

    ''' <summary>
    ''' Write a log entry
    ''' </summary>
    ''' <param name="entry">Text that will be added to the log file</param>
    Public Sub WriteEntry(ByVal entry As String, Optional ByVal warning As Boolean = False)

        ' A null entry throws NullReferenceException at Replace.
        If IsLogging Then
            If warning Then
                ' Warnings get "+" and normal entries "-". The password phrase is removed
                ' before the prefix is added.
                entry = "+ " & entry.Replace(m_EncryptionKey, "")
            Else
                entry = "- " & entry.Replace(m_EncryptionKey, "")
            End If
            ' Written as "<time> <date>: <prefix> <entry>".
            m_LogFile.WriteLine("{0} {1}: {2}", System.DateTime.Now.ToLongTimeString, System.DateTime.Now.ToShortDateString, entry)
            ' Flushing after each entry keeps it on disk if the process dies later.
            m_LogFile.Flush()
        Else
            ' Throws rather than silently dropping the entry.
            Throw New LoggingNotEnabledException
        End If
    End Sub

    Public Sub WriteException(ByVal ex As Exception)
        If IsLogging Then
            m_LogFile.WriteLine("---------------Exception Entry:")
            m_LogFile.WriteLine("{0} {1}", System.DateTime.Now.ToLongTimeString, System.DateTime.Now.ToShortDateString)
            ' Only messages are stripped of the password phrase; Source and StackTrace are
            ' written unchanged.
            m_LogFile.WriteLine("Message: {0}", ex.Message.Replace(m_EncryptionKey, ""))
            m_LogFile.WriteLine("Source: {0}", ex.Source)
            m_LogFile.WriteLine("StackTrace: {0}", ex.StackTrace)
            ' Only the first level of inner exception is written.
            If ex.InnerException IsNot Nothing Then
                m_LogFile.WriteLine("InnerException")
                m_LogFile.WriteLine("  Message: {0}", ex.InnerException.Message.Replace(m_EncryptionKey, ""))
                m_LogFile.WriteLine("  Source: {0}", ex.InnerException.Source)
                m_LogFile.WriteLine("  StackTrace: {0}", ex.InnerException.StackTrace)
            End If
            m_LogFile.WriteLine("-------------------------------")
            m_LogFile.Flush()
        Else
            Throw New LoggingNotEnabledException
        End If

    End Sub

    ''' <summary>
    ''' Custom Exception if LogFile Property is set to nothing while attempting to log
    ''' </summary>
    Friend Class LogFilePropertyMissingException
        Inherits ApplicationException

        Public Sub New()
            ' The message text comes from the project resources.
            MyBase.New(My.Resources.LogFilePropertyMissing)
        End Sub
    End Class

    ''' <summary>
    ''' Custom Exception if an entry is written while logging has not been started
    ''' </summary>
    Friend Class LoggingNotEnabledException
        Inherits ApplicationException

        Public Sub New()
            MyBase.New(My.Resources.LoggingNotEnabledException)
        End Sub
    End Class

End Class
