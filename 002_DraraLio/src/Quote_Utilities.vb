' Extracts a PDF guide embedded in the executable to the temp folder and opens it with the shell.
' launchAgentGuide compares the on-disk file's size with ResourceLength, calls CreateFileResource
' to copy the resource in buffered chunks when the sizes differ, then hands the path to LaunchDoc.
' Each step shows its own error message instead of throwing.
Imports System.IO
Imports System.Reflection
Module Quote_Utilities
    ''' <summary>
    ''' Writes the embedded guide to the temp folder only when no complete file for this application
    ''' version is there. An existing complete copy is opened as is.
    ''' </summary>
    Friend Sub launchAgentGuide()
        Dim filename As String
        Dim filenamewithpath As String

        filenamewithpath = Path.GetTempPath()
        ' Putting the application version in the name gives each version its own copy, so a guide
        ' from another version is not reused.
        filename = "United of Norvinia Agent Guide and Underwriting Guidelines for Assured Solutions and Assured Solutions Plus v" & Application.ProductVersion & ".pdf"
        filenamewithpath = Path.Combine(filenamewithpath, filename)

        Try
            ' ResourceLength returns -1 when the resource is missing, which no file length can
            ' equal, so that case goes to extraction.
            If File.Exists(filenamewithpath) AndAlso New FileInfo(filenamewithpath).Length = ResourceLength("DraraLio.DrariNoAgentGuide.pdf") Then
                'already exists -- try to launch
            Else
                'jit create file
                CreateFileResource("DraraLio.DrariNoAgentGuide.pdf", filenamewithpath)
            End If

            ' CreateFileResource reports its own failures, so this launch is reached whether or
            ' not extraction succeeded.
            LaunchDoc(filenamewithpath)
        Catch ex As Exception
            MsgBox("An error occurred while trying to open the Agent and Underwriting Guide.  The following message may assist technical support:" & _
                vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, _
                       "United of Norvinia")
        Finally

        End Try
    End Sub
    Private Function ResourceLength(ByVal resourcename As String) As Long
        Using s As Stream = System.Reflection.Assembly.LoadFrom(Application.ExecutablePath).GetManifestResourceStream(resourcename)
            If s Is Nothing Then Return -1
            Return s.Length
        End Using
    End Function
    Friend Sub LaunchDoc(ByVal filename As String)
        Dim proc As ProcessStartInfo

        Try
            proc = New ProcessStartInfo
            proc.FileName = filename
            ' Shell execution opens the document with whatever application is registered for its
            ' extension.
            proc.UseShellExecute = True
            Process.Start(proc)
        Catch ex As Exception
            MsgBox("An error occurred while trying to start the Agent and Underwriting Guide.  The following message may assist technical support:" & _
                    vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, _
                           "United of Norvinia")
        Finally
            proc = Nothing
        End Try
    End Sub
    Friend Sub CreateFileResource(ByVal resourcename As String, ByVal filename As String)
        'http://www.codeproject.com/KB/cpp/UDTProject.aspx


        Dim thisAssembly As System.Reflection.Assembly
        Dim bufferSize As Int32 = 32 * 1024
        ' VB array bounds are inclusive, so this buffer holds 32769 bytes, and Read is always
        ' passed the full length.
        Dim buffer(bufferSize) As Byte
        Dim numOfReadBytes As Int32
        Dim theRealFile As IO.Stream = Nothing
        Dim theResource As IO.Stream = Nothing

        Try
            thisAssembly = System.Reflection.Assembly.LoadFrom(Application.ExecutablePath)
            ' FileMode.Create truncates any existing file, so a stale or partial copy is fully
            ' replaced.
            theRealFile = New FileStream(filename, FileMode.Create)
            theResource = thisAssembly.GetManifestResourceStream(resourcename)
            numOfReadBytes = theResource.Read(buffer, 0, buffer.Length)
            ' Read returns 0 only at the end of the stream, so the loop copies the resource in
            ' chunks of at most the buffer size.
            While numOfReadBytes > 0
                theRealFile.Write(buffer, 0, numOfReadBytes)
                numOfReadBytes = theResource.Read(buffer, 0, buffer.Length)
            End While
            theResource.Close()
            theRealFile.Close()
        Catch ex As Exception
            MsgBox("An error occurred while trying to create the Agent and Underwriting Guide.  The following message may assist technical support:" & _
           vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, _
                  "United of Norvinia")
        Finally
            ' Closing again here covers failures partway through the copy; a second Close on an
            ' already closed stream has no further effect.
            If theResource IsNot Nothing Then theResource.Close()
            If theRealFile IsNot Nothing Then theRealFile.Close()
            theResource = Nothing
            theRealFile = Nothing
            thisAssembly = Nothing
        End Try

    End Sub
End Module
