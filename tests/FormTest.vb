Imports Stylish_of_Creator

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests. Form1 keeps its settings under a fixed "C:\Program Files\..." name, which on
''' Linux is one file name in the working folder, so each test works in a folder of its own.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        Directory.SetCurrentDirectory(Folder)
    End Sub

    Protected Shared Function Setting(name As String) As String
        Return File.ReadAllText("C:\Program Files\DorviDex\StylishOfCreator\" & name)
    End Function

    Protected Shared Sub WriteSetting(name As String, text As String)
        Directory.CreateDirectory("C:\Program Files\DorviDex\StylishOfCreator")
        File.WriteAllText("C:\Program Files\DorviDex\StylishOfCreator\" & name, text)
    End Sub

    Protected Shared Function Open() As Form1
        Dim frm As New Form1()
        frm.Show()
        Return frm
    End Function

    ''' <summary>
    ''' Runs the action while a timer closes every modal window it opens (MsgBox, the folder
    ''' dialog), and returns their captions in order.
    ''' </summary>
    Protected Shared Function Captions(action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick, Sub()
                                        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                            seen.Add(f.Text)
                                            f.Close()
                                        Next
                                    End Sub
            closer.Start()
            action()
        End Using
        Return seen
    End Function

    ''' <summary>Pumps messages until the condition holds, so that Form1's timers tick.</summary>
    Protected Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim limit = Date.Now.AddSeconds(30)
        While Not condition() AndAlso Date.Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Assert.True(condition())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Directory.Delete(Folder, True)
    End Sub
End Class
