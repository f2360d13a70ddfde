Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'Drives the program's forms as a user does: runs their handlers, and answers the windows
'and message boxes they open.
Module UI
    'A start with no saved settings, from the folder the program is installed in
    Sub NewStart()
        Try
            DeleteSetting("SybeNo")
        Catch
        End Try
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
        Directory.CreateDirectory("C:/Sv2")
    End Sub

    Sub SaveSettings(ParamArray pairs As String())
        For i As Integer = 0 To pairs.Length - 1 Step 2
            SaveSetting("SybeNo", "Sv2", pairs(i), pairs(i + 1))
        Next
    End Sub

    Function Setting(key As String) As String
        Return GetSetting("SybeNo", "Sv2", key, "")
    End Function

    'Runs a control's handler as its click (or a timer's tick) does
    Sub Click(form As Form, handler As String)
        form.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, {Nothing, EventArgs.Empty})
    End Sub

    'Runs action; each window or message box it opens is handed to answer, then closed if still open.
    'Returns the title of each window and the text of each message box, in order.
    Function Opened(action As Action, Optional answer As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim handled As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Not dialog.Modal OrElse Not dialog.Visible OrElse handled.Contains(dialog) Then Continue For
                    handled.Add(dialog)
                    Dim message As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                    seen.Add(If(message Is Nothing, dialog.Text, CStr(message.GetValue(dialog))))
                    If answer IsNot Nothing Then answer(dialog)
                    If dialog.Visible Then dialog.Close()
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return seen
    End Function

    'A later start: shows Form1 and logs in at Form5 with the name and password saved at setup
    Function Started(form As Form1) As List(Of String)
        Return Opened(AddressOf form.Show,
            Sub(dialog)
                Dim login As Form5 = TryCast(dialog, Form5)
                If login Is Nothing Then Exit Sub
                login.TextBox1.Text = Setting("Name")
                login.TextBox2.Text = Setting("Password")
                Click(login, "Button1_Click")
            End Sub)
    End Function
End Module

'While it lives, the vendor can't be reached: requests go through a proxy at a closed port of this machine
Class NoVendor
    Implements IDisposable
    Private ReadOnly Saved As Net.IWebProxy = Net.WebRequest.DefaultWebProxy

    Public Sub New()
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:9")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Net.WebRequest.DefaultWebProxy = Saved
    End Sub
End Class

'A test of the main window: a new start, and Form1 closed at the end, so that its timers stop
Public MustInherit Class MainWindowTest
    Implements IDisposable
    Protected ReadOnly Main As New Form1

    Protected Sub New()
        NewStart()
    End Sub

    'Starts Form1 as a later start does, logged in as the user named at setup; Timer6's check is left to the test
    Protected Sub StartLoggedIn()
        SaveSettings("Setup", "Good", "Name", "Alice", "Password", "secret")
        Started(Main)
        Main.Timer6.Stop()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Dispose()
    End Sub
End Class
