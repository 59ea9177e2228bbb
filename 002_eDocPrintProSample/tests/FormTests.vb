Imports System.IO
Imports System.Threading

''' <summary>
''' Base of the tests that drive the programs' forms as a user would, on the stand-in printer that
''' stubs/cups/setup adds: each test has a fresh settings folder, and its forms close after it.
''' </summary>
Public MustInherit Class FormTests
    Implements IDisposable

    Protected Const Printer As String = "eDocPrintPro"
    Private ReadOnly forms As New List(Of Form)

    Protected Sub New()
        Environment.SetEnvironmentVariable("EDOCPORT_SETTINGS", Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In forms
            form.Close()
        Next
    End Sub

    ' Shows a form, so that its Load runs, with the driver's events raised on this thread.
    Protected Function Show(Of T As {Form, New})() As T
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Dim form As New T
        forms.Add(form)
        form.Show()
        Return form
    End Function
End Class
