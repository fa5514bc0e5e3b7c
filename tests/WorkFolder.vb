Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of every test: a fresh temporary working folder with its own c: folder, holding the data
''' files that run.sh puts beside the programs (*.csv, *.bmp of the output folder).
''' </summary>
Public MustInherit Class WorkFolder
    Implements IDisposable

    Protected ReadOnly Folder As String
    Private ReadOnly before As String = Environment.CurrentDirectory

    Protected Sub New()
        Folder = Path.Combine(Path.GetTempPath(), "kkt" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(Folder, "c:", "kosumodum"))
        Directory.CreateDirectory(Path.Combine(Folder, "c:", "Ginkeiri"))
        Dim bin As String = AppDomain.CurrentDomain.BaseDirectory
        For Each f As String In Directory.GetFiles(bin, "*.csv").Concat(Directory.GetFiles(bin, "*.bmp"))
            File.Copy(f, Path.Combine(Folder, Path.GetFileName(f)))
        Next
        Environment.CurrentDirectory = Folder
        ' Each test starts as a new process does: the modules' fields as first initialised.
        For Each a As Assembly In AppDomain.CurrentDomain.GetAssemblies()
            If a Is GetType(DataTeigi).Assembly OrElse a.GetReferencedAssemblies().Any(Function(r) r.Name = "hibetuzan") Then
                For Each m As Type In a.GetTypes().Where(Function(t) t.IsDefined(GetType(CompilerServices.StandardModuleAttribute), False))
                    For Each fi As FieldInfo In m.GetFields(BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic)
                        If Not fi.IsLiteral AndAlso Not fi.IsInitOnly Then fi.SetValue(Nothing, If(fi.FieldType.IsValueType, Activator.CreateInstance(fi.FieldType), Nothing))
                    Next
                    m.TypeInitializer?.Invoke(Nothing, Nothing)
                Next
            End If
        Next
    End Sub

    ''' <summary>A file under the working folder, given as the programs name it (c:\kosumodum\x).</summary>
    Protected Function C(ByVal windowsPath As String) As String
        Return Path.Combine(Folder, windowsPath.Replace("\", "/"))
    End Function

    ''' <summary>Raises a key on a control as a user's key press does (its protected OnKeyDown).</summary>
    Protected Shared Function Press(ByVal ctl As Control, ByVal key As Keys) As KeyEventArgs
        Dim e As New KeyEventArgs(key)
        ctl.GetType().GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ctl, New Object() {e})
        Application.DoEvents()
        Return e
    End Function

    ''' <summary>The control of that name anywhere on the form.</summary>
    Protected Shared Function K(ByVal f As Form, ByVal name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    ''' <summary>The control that has the focus, under c.</summary>
    Protected Shared Function Focused(ByVal c As Control) As Control
        For Each k As Control In c.Controls
            If k.Focused Then Return k
            Dim r As Control = Focused(k)
            If r IsNot Nothing Then Return r
        Next
        Return Nothing
    End Function

    ''' <summary>Types into the box with the focus and presses Enter.</summary>
    Protected Shared Sub Nyuryoku(ByVal f As Form, ByVal name As String, ByVal atai As String)
        Dim c As Control = Focused(f)
        Assert.Equal(name, c.Name)
        c.Text = atai
        Press(c, Keys.Enter)
    End Sub

    ''' <summary>Writes sub-account hojono under the account code as tourokunyu does (kakunin 9: deleted).</summary>
    Protected Shared Sub HojoTouroku(ByVal hojono As Integer, ByVal code As Integer, ByVal mei As String, ByVal kakunin As Integer)
        datashoki(2)
        AuxiliaryBuffer.kakunin = kakunin
        AuxiliaryBuffer.hojono = hojono
        AuxiliaryBuffer.kamokucode = code
        AuxiliaryBuffer.senkana = "ｱ"
        AuxiliaryBuffer.mei = mei
        AuxiliaryBuffer.hyouhomei = mei
        hojonyusen(2, 0, 0)
    End Sub

    ''' <summary>Clicks b and answers OK to the first modal window it opens (a print dialog).</summary>
    Protected Shared Sub OshiteKotaeru(ByVal b As Button)
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each d As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If d.Modal Then t.Stop() : d.DialogResult = DialogResult.OK
                               Next
                           End Sub
        t.Start()
        b.PerformClick()
        t.Stop()
    End Sub

    ''' <summary>
    ''' Runs this class's test method in a second test runner on this working folder (named in
    ''' KKT_CHILD), for a program step that ends the process; fails when that run fails.
    ''' </summary>
    Protected Sub Kodomo(ByVal method As String)
        Dim si As New ProcessStartInfo("mono", """" & Environment.GetCommandLineArgs()(0) & """ """ & [GetType]().Assembly.Location & """ -noshadow -method " & [GetType]().FullName & "." & method) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        si.EnvironmentVariables("KKT_CHILD") = Folder
        Dim p As Process = Process.Start(si)
        Dim said As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Assert.True(p.ExitCode = 0 AndAlso Not said.Contains("[FAIL]"), said)
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Environment.CurrentDirectory = before
        Try
            Directory.Delete(Folder, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
