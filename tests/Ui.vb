Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows the way a pupil does: each test body runs on its own STA thread
''' with a shown menu (Form1), so the default form instances are new, and every window is closed
''' afterwards.
''' </summary>
Module Ui
    Const Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    Sub Run(ByVal body As Action(Of Form))
        Dim failure As Exception = Nothing
        Dim worker As New Thread(
            Sub()
                Try
                    Dim menu As New WindowsApplication1.Form1()
                    menu.Show()
                    body(menu)
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Function Ctl(ByVal owner As Control, ByVal name As String) As Control
        Return owner.Controls.Find(name, True).Single()
    End Function

    ''' <summary>Clicks a button, first bringing forward the menu tab that holds it.</summary>
    Sub Press(ByVal owner As Control, ByVal name As String)
        Dim button = DirectCast(Ctl(owner, name), Button)
        Dim page = TryCast(button.Parent, TabPage)
        If page IsNot Nothing Then DirectCast(page.Parent, TabControl).SelectedTab = page
        button.PerformClick()
    End Sub

    Function Opened(ByVal name As String) As Form
        Return Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = name)
    End Function

    Function Field(ByVal owner As Object, ByVal name As String) As Object
        Return owner.GetType().GetField(name, Hidden).GetValue(owner)
    End Function

    Function Invoke(ByVal owner As Object, ByVal name As String, ParamArray args As Object()) As Object
        Return owner.GetType().GetMethod(name, Hidden).Invoke(owner, args)
    End Function

    ''' <summary>Types an answer and presses 解答 (Button2).</summary>
    Sub Answer(ByVal drill As Form, ByVal box As String, ByVal text As String)
        Ctl(drill, box).Text = text
        Press(drill, "Button2")
    End Sub

    Function Shown(ByVal owner As Control, ByVal name As String) As String
        Return Ctl(owner, name).Text.Trim()
    End Function
End Module
