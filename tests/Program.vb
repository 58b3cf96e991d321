' The forms run on one thread, under their own message loop; the tests all take turns.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program as its Sub Main does, with My.Application.Run on a UI thread of its own, and
''' runs test code on that thread through the player window, where My.Forms holds the program's own
''' forms.
''' </summary>
Public NotInheritable Class Program
    Implements IDisposable

    Private ReadOnly ui As Thread
    Private player As Form

    Public Sub New()
        Dim ready As New ManualResetEventSlim()
        ui = New Thread(
            Sub()
                ' Started by users, the program is the entry assembly that My.Application.Info
                ' describes; under the test host it is not.
                GetType(ApplicationServices.ApplicationBase).GetField("m_AssemblyInfo", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                    .SetValue(My.Application, New ApplicationServices.AssemblyInfo(GetType(Form1).Assembly))
                Dim idle As EventHandler = Nothing
                idle = Sub()
                           RemoveHandler Application.Idle, idle
                           player = My.Forms.Form1
                           ready.Set()
                       End Sub
                AddHandler Application.Idle, idle
                My.Application.Run(New String() {})
            End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        Assert.True(ready.Wait(30000), "the program did not start")
    End Sub

    Public Function Run(Of T)(ByVal f As Func(Of T)) As T
        Return CType(player.Invoke(f), T)
    End Function

    Public Sub Run(ByVal action As Action)
        player.Invoke(action)
    End Sub

    ''' <summary>Waits, with the UI thread free to work, until the condition holds on it.</summary>
    Public Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim until As Date = Date.Now.AddSeconds(15)
        While Date.Now < until
            If Run(condition) Then Return True
            Thread.Sleep(50)
        End While
        Return False
    End Function

    ''' <summary>True once the program's message loop has ended.</summary>
    Public Function Ended() As Boolean
        Return ui.Join(10000)
    End Function

    Public Shared Function IsOpen(Of TForm As Form)() As Boolean
        Return Application.OpenForms.OfType(Of TForm)().Any()
    End Function

    ''' <summary>Raises a mouse event on a control as a real press, move or release does.</summary>
    Public Shared Sub Mouse(ByVal control As Control, ByVal handler As String, ByVal x As Integer, ByVal y As Integer, Optional ByVal clicks As Integer = 1)
        GetType(Control).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(control, New Object() {New MouseEventArgs(MouseButtons.Left, clicks, x, y, 0)})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If ui.IsAlive AndAlso Not player.IsDisposed Then Run(AddressOf Application.ExitThread)
        ui.Join(10000)
    End Sub
End Class
