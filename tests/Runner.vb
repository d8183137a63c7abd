' Test harness: starts the program as its user does (the application framework's Run, on an STA
' thread), runs every Public Sub of the *Tests modules, each on the program's UI thread when it
' touches the forms, and prints "N passed, N failed".
Module Runner

    Public MainForm As Main

    Sub Main()
        ' The update server of this run (tests/run), as the user's own setting.
        My.Settings.u_ver = "http://127.0.0.1:8765/latestver.txt"
        Dim ui As New Threading.Thread(Sub() My.MyProject.Application.Run(New String() {}))
        ui.SetApartmentState(Threading.ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        Dim waited As Integer = 0
        Do While MainForm Is Nothing AndAlso waited < 60000
            Threading.Thread.Sleep(200) : waited += 200
            Dim f As Main = TryCast(Application.OpenForms("Main"), Main)
            If f IsNot Nothing AndAlso f.IsHandleCreated Then MainForm = f
        Loop
        WaitFor(Function() Not loading, 30)

        Dim passed, failed As Integer
        For Each t As Type In GetType(Runner).Assembly.GetTypes().OrderBy(Function(type) type.Name <> "StartTests")
            If Not t.Name.EndsWith("Tests") Then Continue For
            For Each m As Reflection.MethodInfo In t.GetMethods(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.DeclaredOnly)
                Try
                    m.Invoke(Nothing, Nothing)
                    passed += 1
                    Console.WriteLine("PASS " & m.Name)
                Catch ex As Reflection.TargetInvocationException
                    failed += 1
                    Console.WriteLine("FAIL " & m.Name & ": " & ex.InnerException.ToString)
                End Try
            Next
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Console.Out.Flush()
        Environment.Exit(IIf(failed = 0, 0, 1))
    End Sub

    ' Runs code on the program's UI thread, where My.Forms.Main is the running main form.
    Sub Ui(ByVal action As Action)
        MainForm.Invoke(action)
    End Sub

    Sub Check(ByVal condition As Boolean, ByVal what As String)
        If Not condition Then Throw New Exception(what)
    End Sub

    Sub Equal(ByVal expected As Object, ByVal actual As Object, ByVal what As String)
        If Not Object.Equals(expected, actual) Then Throw New Exception(what & ": expected [" & CStr(expected) & "], got [" & CStr(actual) & "]")
    End Sub

    ' Polls until the condition holds or the time runs out.
    Function WaitFor(ByVal condition As Func(Of Boolean), ByVal seconds As Integer) As Boolean
        For i As Integer = 1 To seconds * 5
            If condition() Then Return True
            Threading.Thread.Sleep(200)
        Next
        Return condition()
    End Function

End Module

Module Quiet

    ' Sets a number field with its ValueChanged handlers unhooked (the WithEvents field is set to
    ' Nothing and back), so the integrity check that those handlers run first is never reached.
    Sub SetQuiet(ByVal name As String, ByVal value As Decimal)
        Dim field As Reflection.PropertyInfo = GetType(Main).GetProperty(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim box As NumericUpDown = field.GetValue(MainForm)
        field.SetValue(MainForm, Nothing)
        box.Value = value
        field.SetValue(MainForm, box)
    End Sub

    ' Calls one of the form's private handlers, as its control's event would.
    Sub Raise(ByVal handler As String, ByVal sender As Object, ByVal e As EventArgs)
        GetType(Main).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(MainForm, New Object() {sender, e})
    End Sub

    Function LongDateTime(ByVal value As DateTime) As String
        Return Format(value, "Long Date") & " " & Format(value, "Long Time")
    End Function

End Module

Module Dialogs

    ' Starts an action on the UI thread without waiting, for actions that open a modal dialog.
    Function Later(ByVal action As Action) As IAsyncResult
        Return MainForm.BeginInvoke(action)
    End Function

    ' The newest open form other than the main form (and other than the one given), once one is up.
    Function WaitDialog(Optional ByVal besides As Form = Nothing) As Form
        Dim found As Form = Nothing
        WaitFor(Function()
                    Ui(Sub() found = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f IsNot MainForm AndAlso f IsNot besides AndAlso f.Visible))
                    Return found IsNot Nothing
                End Function, 20)
        Check(found IsNot Nothing, "a dialog opens")
        Return found
    End Function

    ' What a message box says (its text), or the title of any other dialog.
    Function Said(ByVal dialog As Form) As String
        Dim text As Reflection.FieldInfo = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(text Is Nothing, dialog.Text, CStr(text.GetValue(dialog)))
    End Function

    Sub Reply(ByVal dialog As Form, ByVal result As DialogResult)
        Ui(Sub() dialog.DialogResult = result)
    End Sub

    ' Types into an input box and accepts it.
    Sub Type(ByVal dialog As Form, ByVal typed As String)
        Ui(Sub()
               dialog.Controls.OfType(Of TextBox).First().Text = typed
               CType(dialog.AcceptButton, Button).PerformClick()
           End Sub)
    End Sub

    ' The address the explorer stand-in printed (into this run's log) while the action ran.
    Function OpenedBy(ByVal action As Action) As String
        Dim addresses As Func(Of String()) = Function() IO.File.ReadAllLines(Environment.GetEnvironmentVariable("TESTS_LOG")).Where(Function(line) line.StartsWith("http")).ToArray()
        Dim before As Integer = addresses().Length
        Ui(action)
        Check(WaitFor(Function() addresses().Length > before, 10), "an address is opened")
        Return addresses().Last()
    End Function

    ' Clicks a menu item as the mouse does: its menu raises ItemClicked (Mono's PerformClick raises
    ' only the item's own Click).
    Sub ClickMenu(ByVal item As ToolStripItem)
        GetType(ToolStrip).GetMethod("OnItemClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(item.Owner, New Object() {New ToolStripItemClickedEventArgs(item)})
    End Sub

End Module
