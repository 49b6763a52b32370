' Runs this test assembly as a caller's program (CallerProgram.Main), from a folder of its own whose
' configuration file sets the endpoint, as a caller's App.config does. Under Mono a setting comes
' from the configuration file of the process's program, so the caller is a process of its own.
Public Module ConfiguredCaller
    ''' <summary>
    ''' Returns the caller's standard output, one array element per non-empty line.
    ''' </summary>
    Public Function Run(ByVal url As String, ByVal command As String) As String()
        ' A new GUID folder per run keeps each caller's configuration file apart.
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        IO.Directory.CreateDirectory(folder)
        ' The runtime reads the configuration file named after the program plus ".config", so the
        ' copy and the file written below must share the name Caller.exe.
        IO.File.Copy(GetType(CallerProgram).Assembly.Location, IO.Path.Combine(folder, "Caller.exe"))
        ' Places the service assembly beside Caller.exe under its own file name.
        IO.File.Copy(GetType(TecdocToCatService).Assembly.Location, IO.Path.Combine(folder, IO.Path.GetFileName(GetType(TecdocToCatService).Assembly.Location)))
        ' Job24 passes only if the caller reads the url from this section and setting, since
        ' CallerProgram never sets Url in that branch.
        Dim document = <configuration>
                           <configSections>
                               <sectionGroup name="applicationSettings" type="System.Configuration.ApplicationSettingsGroup, System, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089">
                                   <section name="ValteTec.Service.TecdocService.My.MySettings" type="System.Configuration.ClientSettingsSection, System, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089"/>
                               </sectionGroup>
                           </configSections>
                           <applicationSettings>
                               <ValteTec.Service.TecdocService.My.MySettings>
                                   <setting name="ValteTec_Service_TecdocService_TecdocToCatService" serializeAs="String">
                                       <value><%= url %></value>
                                   </setting>
                               </ValteTec.Service.TecdocService.My.MySettings>
                           </applicationSettings>
                       </configuration>
        document.Save(IO.Path.Combine(folder, "Caller.exe.config"))
        ' The program path is quoted so that a temporary path with spaces stays one argument, and
        ' the command follows it as args(0).
        Dim start As New ProcessStartInfo("mono", """" & IO.Path.Combine(folder, "Caller.exe") & """ " & command) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using caller As Process = Process.Start(start)
            ' Reading all output before WaitForExit keeps the child from blocking on a full output
            ' pipe.
            Dim output As String = caller.StandardOutput.ReadToEnd()
            caller.WaitForExit()
            IO.Directory.Delete(folder, True)
            ' Empty entries are dropped, so "a\nb\n" gives {"a", "b"}.
            Return output.Split(New Char() {ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function
End Module

''' <summary>
''' Entry point of the copied Caller.exe. It needs one argument, and any argument other than
''' "endpoint" runs the credentials sequence.
''' </summary>
Public Module CallerProgram
    Public Sub Main(ByVal args() As String)
        If args(0) = "endpoint" Then
            Dim service As New TecdocToCatService()
            Console.WriteLine(service.Url)
            ' Prints a second line, which Job24 expects to be the url followed by "/".
            Console.WriteLine(service.getTarget())
        Else
            ' Each pair is a target url and whether UseDefaultCredentials is set before the
            ' change. A new service per pair keeps state from carrying over.
            For Each change As String() In {New String() {"http://catalogue.example/TecdocToCat", ""}, New String() {"http://localhost:8090/TecdocToCat", ""}, New String() {"http://catalogue.example/TecdocToCat", "explicit"}}
                Dim service As New TecdocToCatService()
                ' Set before Url changes, so the change sees an explicitly set value; RuleTests
                ' expects True to remain.
                If change(1) = "explicit" Then service.UseDefaultCredentials = True
                service.Url = change(0)
                Console.WriteLine(service.UseDefaultCredentials)
            Next
        End If
    End Sub
End Module
