Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of every test: a fresh temporary folder holding a copy of data\ is the working directory,
''' and the game's default form instances are disposed afterwards.
''' </summary>
Public MustInherit Class GameTest
    Implements IDisposable

    Private ReadOnly oldDirectory As String = Directory.GetCurrentDirectory()
    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "warlegacy-" & Guid.NewGuid().ToString("N"))

    Protected Sub New()
        CopyFolder(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data"), Path.Combine(Folder, "data"))
        Directory.SetCurrentDirectory(Folder)
    End Sub

    Private Shared Sub CopyFolder(source As String, target As String)
        Directory.CreateDirectory(target)
        For Each f In Directory.GetFiles(source)
            File.Copy(f, Path.Combine(target, Path.GetFileName(f)))
        Next
        For Each d In Directory.GetDirectories(source)
            CopyFolder(d, Path.Combine(target, Path.GetFileName(d)))
        Next
    End Sub

    ''' <summary>Raises a timer's Tick as its interval would.</summary>
    Protected Shared Sub Tick(timer As Timer, Optional times As Integer = 1)
        Dim onTick = GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance)
        For i = 1 To times
            onTick.Invoke(timer, {EventArgs.Empty})
        Next
    End Sub

    ''' <summary>Raises a timer's Tick for as long as it stays enabled.</summary>
    Protected Shared Sub TickWhileEnabled(timer As Timer)
        For i = 1 To 1000
            If Not timer.Enabled Then Return
            Tick(timer)
        Next
        Throw New InvalidOperationException("timer never stopped")
    End Sub

    ''' <summary>Clicks a control that has no PerformClick, such as a picture.</summary>
    Protected Shared Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs the action while a timer closes each message box that it opens, after the box's modal
    ''' loop has run for a moment as a player's reading would; returns how many boxes were closed
    ''' and adds their titles to titles if given.
    ''' </summary>
    Protected Shared Function ClosingMessageBoxes(action As Action, Optional titles As List(Of String) = Nothing) As Integer
        Dim closed = 0
        Dim closer As New Timer With {.Interval = 150}
        AddHandler closer.Tick, Sub()
                                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                        titles?.Add(box.Text)
                                        box.Close()
                                        closed += 1
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Dispose()
        End Try
        Return closed
    End Function

    Protected Function ReadData(name As String) As String
        Return File.ReadAllText(Path.Combine(Folder, "data", name))
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        ' Disposing the default instances makes the next test get new ones, as a fresh start would.
        Dim forms = Game.Forms
        For Each field In forms.GetType().GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
            Dim form = TryCast(field.GetValue(forms), Form)
            If form IsNot Nothing Then
                form.Dispose()
                field.SetValue(forms, Nothing)
            End If
        Next
        Directory.SetCurrentDirectory(oldDirectory)
        Directory.Delete(Folder, True)
    End Sub
End Class

''' <summary>The game's own default form instances, as its code reaches them.</summary>
Friend Module Game
    Friend ReadOnly Property Forms As Global.WarLegacy.My.MyProject.MyForms
        Get
            Return Global.WarLegacy.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Shows main as the loading screen does at its end.</summary>
    Friend Function ShowMain() As Global.WarLegacy.main
        Forms.main.Show()
        Return Forms.main
    End Function
End Module
