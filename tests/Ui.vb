Imports System.Threading

' Windows Forms under Mono crashes the test host when two test classes drive forms at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's own start: My.Application as the program makes it.
''' </summary>
Friend Class Start
    Inherits PELDAREL.My.MyApplication

    ''' <summary>Creates the main form as the start does and shows it.</summary>
    Function ShowMainForm() As Form
        OnCreateMainForm()
        MainForm.Show()
        Return MainForm
    End Function
End Class

''' <summary>
''' Drives the forms on the test's thread, whose default instances My.Forms holds. Every open form
''' is disposed after each test.
''' </summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    Friend ReadOnly Property Forms As PELDAREL.My.MyProject.MyForms
        Get
            Return PELDAREL.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Pumps the message loop, and so the forms' timers, until done is true.</summary>
    Friend Sub WaitFor(ByVal done As Func(Of Boolean))
        Dim limit As Date = Date.Now.AddSeconds(20)
        Do Until done()
            If Date.Now > limit Then Throw New TimeoutException()
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub
End Class
