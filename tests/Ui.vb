Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests do in place of a user: raise a control's own event, as a press, key or timer
''' tick does, and wait for what the stand-ins record.
''' </summary>
Module Ui
    ''' <summary>The folder where StandIn.vbproj puts the stand-ins under the Windows names.</summary>
    Public ReadOnly StandIns As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "StandIn", "windows"))

    Public Sub Raise(ByVal target As Object, ByVal onEvent As String, ByVal e As EventArgs)
        target.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, New Object() {e})
    End Sub

    Public Sub Tick(ByVal timer As Timer)
        Raise(timer, "OnTick", EventArgs.Empty)
    End Sub

    Public Function Mouse(ByVal x As Integer, ByVal y As Integer) As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)
    End Function

    ''' <summary>Starts the launches from the stand-ins' folder, with an empty launches.log.</summary>
    Public Sub ClearLaunches()
        Environment.CurrentDirectory = StandIns
        File.WriteAllText("launches.log", "")
    End Sub

    ''' <summary>Waits until a stand-in has recorded this line in launches.log.</summary>
    Public Function Launched(ByVal line As String) As Boolean
        For i As Integer = 1 To 100
            If File.ReadAllText(Path.Combine(StandIns, "launches.log")).Contains(line & vbLf) Then Return True
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

    ''' <summary>Runs a dialog that a click opens, closes it a tick after it shows, and returns it.</summary>
    Public Function DialogOpenedBy(ByVal click As Action) As Form
        Dim shown As Form = Nothing
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    If shown IsNot Nothing Then
                                        closer.Stop()
                                        shown.Close()
                                        Return
                                    End If
                                    For Each open As Form In Application.OpenForms
                                        If open.Modal AndAlso open.Visible Then shown = open
                                    Next
                                End Sub
        closer.Start()
        click()
        Return shown
    End Function
End Module
