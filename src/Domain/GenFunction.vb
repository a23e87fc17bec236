Imports System.Configuration
Imports System.IO
Imports System.Web.Hosting

Namespace Cylaza.Mediware.CAS.Domain

    ''' <summary>
    ''' Helpers the pages share: the sign-in check, the error log and scripts run in the browser.
    ''' </summary>
    Public Class GenFunction

        Private Shared ReadOnly LogLock As New Object

        ''' <summary>
        ''' Sends a request with no signed-in user (no Session("UserCode")) to the sign-in URL and
        ''' ends it there.
        ''' </summary>
        Public Sub CheckSession()
            Dim context As HttpContext = HttpContext.Current
            If String.IsNullOrEmpty(CStr(context.Session("UserCode"))) Then
                context.Response.Redirect(ConfigurationManager.AppSettings("SignInUrl"), True)
            End If
        End Sub

        ''' <summary>
        ''' Appends the time, the message, the two notes and the exception to the error log file.
        ''' </summary>
        Public Sub AddToLogFile(ByVal message As String, ByVal ex As Exception, ByVal note1 As String, ByVal note2 As String)
            Dim logFile As String = HostingEnvironment.MapPath(ConfigurationManager.AppSettings("ErrorLogFile"))
            Directory.CreateDirectory(Path.GetDirectoryName(logFile))
            ' One writer at a time: two requests failing at once would otherwise collide on the file.
            SyncLock LogLock
                File.AppendAllText(logFile, DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & message & " " & note1 & " " & note2 & vbCrLf & ex.ToString() & vbCrLf)
            End SyncLock
        End Sub

        ''' <summary>
        ''' Registers the script to run in the browser after this postback, full or partial. With
        ''' waitForLoad it runs once the page has loaded; otherwise where the form ends.
        ''' </summary>
        Public Sub RunScript(ByVal page As Page, ByVal script As String, ByVal waitForLoad As Boolean)
            If waitForLoad Then script = "$(function () {" & script & "});"
            ScriptManager.RegisterStartupScript(page, page.GetType(), script, script, True)
        End Sub

    End Class

End Namespace
