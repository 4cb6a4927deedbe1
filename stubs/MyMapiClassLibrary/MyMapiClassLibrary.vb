' Stand-in for the MAPI mail client library (myMapiClassLibrary), which can't be had here.
' Instead of handing the message to a mail program, Send writes it as a standard .eml file
' into the outbox folder named by the environment variable MAPI_OUTBOX (default: "Outbox" in
' the temp folder).
Imports System.IO
Imports System.Text

Namespace myMapiClassLibrary

    Public Class myMapiClassLibrary

        Private ReadOnly recipients As New List(Of String)
        Private ReadOnly copies As New List(Of String)
        Private ReadOnly attachments As New List(Of String)

        Public Sub Reset()
            recipients.Clear()
            copies.Clear()
            attachments.Clear()
        End Sub

        Public Sub AddRecip(ByVal address As String, ByVal name As String, ByVal isCc As Boolean)
            Dim r As String = If(String.IsNullOrEmpty(name), address, """" & name & """ <" & address & ">")
            If isCc Then copies.Add(r) Else recipients.Add(r)
        End Sub

        Public Sub Attach(ByVal path As String)
            attachments.Add(path)
        End Sub

        Public Function Logon(ByVal handle As IntPtr) As Boolean
            Return True
        End Function

        Public Sub Logoff()
        End Sub

        Public Sub Send(ByVal subject As String, ByVal body As String)
            Dim outbox As String = Environment.GetEnvironmentVariable("MAPI_OUTBOX")
            If String.IsNullOrEmpty(outbox) Then outbox = Path.Combine(Path.GetTempPath(), "Outbox")
            Directory.CreateDirectory(outbox)
            Dim boundary As String = "=_" & Guid.NewGuid().ToString("N")
            Dim m As New StringBuilder()
            If recipients.Count > 0 Then m.Append("To: " & String.Join(", ", recipients) & vbCrLf)
            If copies.Count > 0 Then m.Append("Cc: " & String.Join(", ", copies) & vbCrLf)
            m.Append("Subject: " & subject & vbCrLf)
            m.Append("Date: " & DateTime.Now.ToString("ddd, dd MMM yyyy HH:mm:ss zz00", Globalization.CultureInfo.InvariantCulture) & vbCrLf)
            m.Append("MIME-Version: 1.0" & vbCrLf)
            m.Append("Content-Type: multipart/mixed; boundary=""" & boundary & """" & vbCrLf & vbCrLf)
            m.Append("--" & boundary & vbCrLf & "Content-Type: text/plain; charset=utf-8" & vbCrLf & vbCrLf)
            m.Append(body & vbCrLf)
            For Each a As String In attachments
                m.Append("--" & boundary & vbCrLf)
                m.Append("Content-Type: application/octet-stream; name=""" & Path.GetFileName(a) & """" & vbCrLf)
                m.Append("Content-Transfer-Encoding: base64" & vbCrLf)
                m.Append("Content-Disposition: attachment; filename=""" & Path.GetFileName(a) & """" & vbCrLf & vbCrLf)
                m.Append(Convert.ToBase64String(File.ReadAllBytes(a), Base64FormattingOptions.InsertLineBreaks) & vbCrLf)
            Next
            m.Append("--" & boundary & "--" & vbCrLf)
            File.WriteAllText(Path.Combine(outbox, DateTime.Now.ToString("yyyyMMdd-HHmmss-") & Guid.NewGuid().ToString("N").Substring(0, 8) & ".eml"), m.ToString())
        End Sub

    End Class

End Namespace
