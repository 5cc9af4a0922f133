' Appends one line per download step or error to a per-user log file. Every method opens the file
' for writing, moves to its end, writes a single line built from a localized resource template,
' and closes it. The file and its contents therefore persist across runs and grow with each call.
' The preprocessor block defines TRACE when the build has not already done so. #Const is file
' scoped, so this affects only this file.
#If TRACE Then
#Else
#Const TRACE = True
#End If

Imports System.Globalization  'For CultureInfo and ChooseCulture()
Imports System.Resources      'For ResourceManager
Imports System.IO             'For Access to Files
Imports System.Diagnostics

''' <summary>
''' Questa classe registra sul file di log le fasi e gli errori
''' del download automatico.
''' </summary>
Public Class CProcessError
    Private Shared m_CommuncicationType As CommType = CommType.Rs232

    ''' <summary>
    ''' Sets the shared communication type back to Rs232, the same value it starts with.
    ''' </summary>
    Public Shared Sub SetSerialComm()
        m_CommuncicationType = CommType.Rs232
    End Sub

    ''' <summary>
    ''' Builds the path inside the WinForms per-user local application data folder. Every method
    ''' writes to this one fixed file name.
    ''' </summary>
    Public Shared ReadOnly Property PathLogFile() As String
        Get
            Return System.IO.Path.Combine(Application.LocalUserAppDataPath, _
            "Log_AutomaticDownload.txt")
        End Get
    End Property

    ''' <summary>
    ''' Only checks that the log file exists; it does not open it.
    ''' </summary>
    Public Shared ReadOnly Property Exist() As Boolean
        Get
            Return My.Computer.FileSystem.FileExists(PathLogFile)
        End Get
    End Property

    ''' <summary>
    ''' Scrive sul file di log l'intestazione che indica 
    ''' la partenza dell'operazione di download automatico
    ''' </summary>
    Public Shared Sub StartDownloadNetwork(ByVal NomeImpianto As String)
        Dim sw As StreamWriter
        Dim StreamLog As Stream

        ' OpenOrCreate neither truncates an existing file nor fails when the file is missing.
        StreamLog = File.Open(PathLogFile, FileMode.OpenOrCreate, FileAccess.Write)
        sw = New StreamWriter(StreamLog)
        ' A new stream starts at position 0, so without this seek the new line would overwrite the
        ' start of existing text instead of being appended.
        StreamLog.Seek(0, SeekOrigin.End)

        ' The template receives the plant name, then the short date and the long time, both
        ' formatted with the current culture.
        sw.WriteLine(String.Format(CTortalorClassGlobal.ResourcesString("tmStartDownloadNetwork"), _
        NomeImpianto, DateTime.Now.ToString("d"), DateTime.Now.ToString("T")))
        ' Closing the writer flushes the line and also closes the underlying file stream.
        sw.Close()
    End Sub

    Public Shared Sub EndDownloadNetwork(ByVal NomeImpianto As String)
        Dim sw As StreamWriter
        Dim StreamLog As Stream
        StreamLog = File.Open(PathLogFile, FileMode.OpenOrCreate, FileAccess.Write)
        sw = New StreamWriter(StreamLog)
        StreamLog.Seek(0, SeekOrigin.End)

        sw.WriteLine(String.Format(CTortalorClassGlobal.ResourcesString("tmEndDownloadNetwork"), _
            NomeImpianto, DateTime.Now.ToString("d"), DateTime.Now.ToString("T")))
        sw.Close()
    End Sub

    ''' <summary>
    ''' Despite its name, this method appends a line from tmDeleteLogText with only the date and
    ''' time. The existing log content is neither removed nor truncated.
    ''' </summary>
    Public Shared Sub DeleteLog()
        Dim sw As StreamWriter
        Dim StreamLog As Stream

        StreamLog = File.Open(PathLogFile, FileMode.OpenOrCreate, FileAccess.Write)
        sw = New StreamWriter(StreamLog)
        StreamLog.Seek(0, SeekOrigin.End)

        sw.WriteLine(String.Format(CTortalorClassGlobal.ResourcesString("tmDeleteLogText"), _
            DateTime.Now.ToString("d"), DateTime.Now.ToString("T")))
        sw.Close()
    End Sub

    ''' <summary>
    ''' Accoda il nome del gruppo e della network che termina il download con 
    ''' errore della password
    ''' </summary>
    Public Shared Sub ProcessErrorPassword(ByVal NomeGruppo As String, ByVal NetworkAdd As Integer)
        Dim sw As StreamWriter
        Dim StreamLog As Stream
        StreamLog = File.Open(PathLogFile, FileMode.OpenOrCreate, FileAccess.Write)
        sw = New StreamWriter(StreamLog)
        StreamLog.Seek(0, SeekOrigin.End)

        ' Every group-level method uses the tmHeaderLineError template with the group name, the
        ' network address and a message text. Only the resource key of the message differs between
        ' these methods.
        sw.WriteLine(String.Format(CTortalorClassGlobal.ResourcesString("tmHeaderLineError"), NomeGruppo, _
            NetworkAdd, CTortalorClassGlobal.ResourcesString("tmErrorPasswordFiletext")))
        sw.Close()
    End Sub

    Public Shared Sub ProcessErrorComm(ByVal NomeGruppo As String, ByVal NetworkAdd As Integer)
        Dim sw As StreamWriter
        Dim StreamLog As Stream

        StreamLog = File.Open(PathLogFile, FileMode.OpenOrCreate, FileAccess.Write)
        sw = New StreamWriter(StreamLog)
        StreamLog.Seek(0, SeekOrigin.End)

        sw.WriteLine(String.Format(CTortalorClassGlobal.ResourcesString("tmHeaderLineError"), NomeGruppo, _
            NetworkAdd, CTortalorClassGlobal.ResourcesString("tmErrorCommFiletext")))
        sw.Close()
    End Sub

    ''' <summary>
    ''' Marks the start of a file download for a group. StepEndOKDownloadFile,
    ''' StepEndErrorDownloadFile and StepEndCancelDownloadFile write the matching end line.
    ''' </summary>
    Public Shared Sub StepStartDownloadFile(ByVal NomeGruppo As String, ByVal NetworkAdd As Integer)
        Dim sw As StreamWriter
        Dim StreamLog As Stream
        StreamLog = File.Open(PathLogFile, FileMode.OpenOrCreate, FileAccess.Write)
        sw = New StreamWriter(StreamLog)
        StreamLog.Seek(0, SeekOrigin.End)

        sw.WriteLine(String.Format(CTortalorClassGlobal.ResourcesString("tmHeaderLineError"), NomeGruppo, _
               NetworkAdd, CTortalorClassGlobal.ResourcesString("tmStartDownloadFiletext")))
        sw.Close()
    End Sub
    Public Shared Sub StepEndOKDownloadFile(ByVal NomeGruppo As String, ByVal NetworkAdd As Integer)
        Dim sw As StreamWriter
        Dim StreamLog As Stream
        StreamLog = File.Open(PathLogFile, FileMode.OpenOrCreate, FileAccess.Write)
        sw = New StreamWriter(StreamLog)
        StreamLog.Seek(0, SeekOrigin.End)

        sw.WriteLine(String.Format(CTortalorClassGlobal.ResourcesString("tmHeaderLineError"), NomeGruppo, _
               NetworkAdd, CTortalorClassGlobal.ResourcesString("tmEndOKDownloadFiletext")))
        sw.Close()
    End Sub
    Public Shared Sub StepEndErrorDownloadFile(ByVal NomeGruppo As String, ByVal NetworkAdd As Integer)
        Dim sw As StreamWriter
        Dim StreamLog As Stream
        StreamLog = File.Open(PathLogFile, FileMode.OpenOrCreate, FileAccess.Write)
        sw = New StreamWriter(StreamLog)
        StreamLog.Seek(0, SeekOrigin.End)

        sw.WriteLine(String.Format(CTortalorClassGlobal.ResourcesString("tmHeaderLineError"), NomeGruppo, _
               NetworkAdd, CTortalorClassGlobal.ResourcesString("tmEndErrorDownloadFiletext")))
        sw.Close()
    End Sub
    Public Shared Sub StepEndCancelDownloadFile(ByVal NomeGruppo As String, ByVal NetworkAdd As Integer)
        Dim sw As StreamWriter
        Dim StreamLog As Stream
        StreamLog = File.Open(PathLogFile, FileMode.OpenOrCreate, FileAccess.Write)
        sw = New StreamWriter(StreamLog)
        StreamLog.Seek(0, SeekOrigin.End)


        sw.WriteLine(String.Format(CTortalorClassGlobal.ResourcesString("tmHeaderLineError"), NomeGruppo, _
               NetworkAdd, CTortalorClassGlobal.ResourcesString("tmEndCancelDownloadFiletext")))
        sw.Close()
    End Sub

    ''' <summary>
    ''' The reset methods follow the same pattern as the download ones: one start line, then either
    ''' an OK line or an error line.
    ''' </summary>
    Public Shared Sub StepStartReset(ByVal NomeGruppo As String, ByVal NetworkAdd As Integer)
        Dim sw As StreamWriter
        Dim StreamLog As Stream

        StreamLog = File.Open(PathLogFile, FileMode.OpenOrCreate, FileAccess.Write)
        sw = New StreamWriter(StreamLog)
        StreamLog.Seek(0, SeekOrigin.End)

        sw.WriteLine(String.Format(CTortalorClassGlobal.ResourcesString("tmHeaderLineError"), NomeGruppo, _
               NetworkAdd, CTortalorClassGlobal.ResourcesString("tmStartResetFiletext")))
        sw.Close()
    End Sub
    Public Shared Sub StepEndErrorReset(ByVal NomeGruppo As String, ByVal NetworkAdd As Integer)
        Dim sw As StreamWriter
        Dim StreamLog As Stream
        StreamLog = File.Open(PathLogFile, FileMode.OpenOrCreate, FileAccess.Write)
        sw = New StreamWriter(StreamLog)
        StreamLog.Seek(0, SeekOrigin.End)

        sw.WriteLine(String.Format(CTortalorClassGlobal.ResourcesString("tmHeaderLineError"), NomeGruppo, _
               NetworkAdd, CTortalorClassGlobal.ResourcesString("tmEndErrorResetFiletext")))
        sw.Close()
    End Sub

    Public Shared Sub StepEndOKReset(ByVal NomeGruppo As String, ByVal NetworkAdd As Integer)
        Dim sw As StreamWriter
        Dim StreamLog As Stream
        StreamLog = File.Open(PathLogFile, FileMode.OpenOrCreate, FileAccess.Write)
        sw = New StreamWriter(StreamLog)
        StreamLog.Seek(0, SeekOrigin.End)

        sw.WriteLine(String.Format(CTortalorClassGlobal.ResourcesString("tmHeaderLineError"), NomeGruppo, _
               NetworkAdd, CTortalorClassGlobal.ResourcesString("tmEndOKResetFiletext")))
        sw.Close()
    End Sub
End Class
