Imports System.IO

Namespace Tests

    ''' <summary>
    ''' What the printer wrote: the cups-pdf queue (the printer's stand-in, README) writes each job as a
    ''' PDF into its Out folder, in the home that the system gives the user (not $HOME). Made before a
    ''' print job, Texts waits until the queue is empty and returns the text of each PDF written since.
    ''' </summary>
    Public Class PrintedPdfs
        Private ReadOnly Before As HashSet(Of String)

        Public Sub New()
            Before = New HashSet(Of String)(Files())
        End Sub

        Public Shared Function Folder() As String
            Dim home As String = File.ReadAllLines("/etc/passwd").Select(Function(l) l.Split(":"c)).First(Function(f) f(0) = Environment.UserName)(5)
            Dim out As String = File.ReadAllLines("/etc/cups/cups-pdf.conf").Select(Function(l) l.Trim()).Where(Function(l) l.StartsWith("Out ")).Select(Function(l) l.Substring(4).Trim()).DefaultIfEmpty("${HOME}/PDF").First()
            Return out.Replace("${HOME}", home)
        End Function

        Private Shared Function Files() As String()
            Return If(Directory.Exists(Folder()), Directory.GetFiles(Folder(), "*.pdf"), New String() {})
        End Function

        Private Shared Function Run(ByVal program As String, ByVal args As String) As String
            Using p As Process = Process.Start(New ProcessStartInfo(program, args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Dim text As String = p.StandardOutput.ReadToEnd()
                p.WaitForExit()
                Return text
            End Using
        End Function

        ''' <summary>The text of each PDF written since this was made, in the order written (waits up to 60 s for the queue).</summary>
        Public Function Texts() As List(Of String)
            Dim until As Date = Now.AddSeconds(60)
            Do While Run("lpstat", "-o").Trim() <> "" AndAlso Now < until
                Threading.Thread.Sleep(250)
            Loop
            Return Files().Where(Function(f) Not Before.Contains(f)).OrderBy(Function(f) File.GetLastWriteTimeUtc(f)).Select(Function(f) Run("pdftotext", """" & f & """ -")).ToList()
        End Function
    End Class

End Namespace
