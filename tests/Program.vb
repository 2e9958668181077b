Imports System.IO
Imports System.Text
Imports Xunit

Friend Module Program
    ''' <summary>
    ''' Runs a part's built exe under Mono as a user does, types Input into it, and returns what it prints.
    ''' </summary>
    Function Run(Name As String, Input As String) As String
        Dim Start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Name & ".exe") & """")
        Start.UseShellExecute = False
        Start.RedirectStandardInput = True
        Start.RedirectStandardOutput = True
        Start.StandardOutputEncoding = Encoding.UTF8
        Start.EnvironmentVariables("LANG") = "C.UTF-8"
        Using Running = Process.Start(Start)
            Dim Bytes = Encoding.UTF8.GetBytes(Input)
            Running.StandardInput.BaseStream.Write(Bytes, 0, Bytes.Length)
            Running.StandardInput.Close()
            Dim Output = Running.StandardOutput.ReadToEnd()
            Assert.True(Running.WaitForExit(30000), Name & " did not end")
            Return Output
        End Using
    End Function

    ''' <summary>
    ''' The given lines, each ended as the console ends it.
    ''' </summary>
    Function Lines(ParamArray Texts As String()) As String
        Return String.Concat(Texts.Select(Function(Text) Text & Environment.NewLine))
    End Function
End Module
