<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the program's windows as a user reaches them, and closes them after each test.
''' </summary>
Public MustInherit Class WindowTests
    Implements IDisposable

    ''' <summary>The program's start, asked for the main form it creates.</summary>
    Private Class Start
        Inherits Global.WindowsApplication1.My.MyApplication

        Public Function MainWindow() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    Protected Shared Function OpenMainWindow() As Form1
        Dim window As Form = New Start().MainWindow()
        window.Show()
        Return Assert.IsType(Of Form1)(window)
    End Function

    Protected Shared Function Opened(Of T As Form)() As T
        Return Assert.Single(System.Windows.Forms.Application.OpenForms.OfType(Of T)())
    End Function

    ''' <summary>Raises a protected event method such as OnClick, as a click or a key would.</summary>
    Protected Shared Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    Protected Shared Function Listed(ByVal window As Form1) As String
        Return String.Join(" ", window.ListBox4.Items.Cast(Of String)())
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each window As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().ToArray()
            window.Dispose()
        Next
    End Sub
End Class

Public Class StartTests
    Inherits WindowTests

    <Fact>
    Public Sub StartShowsForm1WithEveryLinerOfTheFirstInstrument()
        Dim window As Form1 = OpenMainWindow()
        Assert.Equal(17, window.ListBox4.Items.Count)
        Assert.Equal("092001", window.ListBox4.Items(0))
        Assert.Equal("092326", window.ListBox4.Items(16))
    End Sub
End Class
