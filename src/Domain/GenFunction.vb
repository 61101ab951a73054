Imports System.Configuration
Imports System.IO
Imports System.Web.Hosting

Namespace Cylaza.Sysatro.CAS.Domain

    ''' <summary>
    ''' Writes error details to a text log, one appended entry per call.
    ''' </summary>
    Public Class GenFunction

        ' Appends one entry to the log file named by the LogFile setting in web.config.
        Public Sub AddToLogFile(ByVal message As String, ByVal ex As Exception, ByVal info1 As String, ByVal info2 As String)
            ' The LogFile setting is an application-relative virtual path; MapPath turns it into a
            ' physical path under the site root.
            Dim logFile As String = HostingEnvironment.MapPath(ConfigurationManager.AppSettings("LogFile"))
            ' Creates the log folder on first use and does nothing if it already exists.
            Directory.CreateDirectory(Path.GetDirectoryName(logFile))
            ' An entry holds a timestamp and message, then the exception type, stack trace, info1
            ' and info2, and ends with 40 dashes; ex must not be Nothing.
            File.AppendAllText(logFile, DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & message & Environment.NewLine &
                               ex.GetType().FullName & Environment.NewLine & ex.StackTrace & Environment.NewLine &
                               info1 & Environment.NewLine & info2 & Environment.NewLine & New String("-"c, 40) & Environment.NewLine)
        End Sub

    End Class

End Namespace
