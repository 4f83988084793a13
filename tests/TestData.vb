' The stand-in server's data file is named by a process-wide variable, so tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module TestData

    ' Writes a small data file and points the stand-in server at it: update A has two revisions,
    ' C supersedes B, D is expired.
    Function WriteDataFile() As String
        Dim path As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "test-wsus.xml")
        Dim data = <wsus>
                       <product>Windows</product>
                       <product>Office</product>
                       <classification>Security Updates</classification>
                       <classification>Critical Updates</classification>
                       <group>Servers</group>
                       <group>Workstations</group>
                       <update id="A" revision="1" title="A (1)" product="Windows" classification="Security Updates" state="Published"/>
                       <update id="A" revision="2" title="A (2)" product="Windows" classification="Security Updates" state="Published"/>
                       <update id="B" revision="1" title="B" product="Windows" classification="Critical Updates" state="Published"/>
                       <update id="C" revision="1" title="C" product="Windows" classification="Critical Updates" state="Published" supersedes="B"/>
                       <update id="D" revision="1" title="D" product="Office" classification="Security Updates" state="Expired"/>
                       <update id="E" revision="1" title="E" product="Office" classification="Security Updates" state="Published"/>
                   </wsus>
        data.Save(path)
        Environment.SetEnvironmentVariable("WSUS_STUB_DATA", path)
        Return path
    End Function

End Module
