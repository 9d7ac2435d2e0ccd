''' <summary>
''' Two xUnit tests cover frmMain. The first builds the application object by reflection, runs its
''' non-public OnCreateMainForm, and then checks that MainForm is a frmMain titled "Interface 3".
''' The second shows the form and sends Tab presses to check the focus order.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub StartMakesFrmMainTheMainForm()
        Dim appType = GetType(WindowsApplication1.frmMain).Assembly.GetType("WindowsApplication1.My.MyApplication")
        Dim app = Activator.CreateInstance(appType)
        ' MainForm stays unset until OnCreateMainForm has run, so this call must come first.
        appType.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Using mainForm = CType(appType.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), Form)
            Assert.IsType(Of WindowsApplication1.frmMain)(mainForm)
            Assert.Equal("Interface 3", mainForm.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TabMovesFocusInTabIndexOrder()
        Using form As New WindowsApplication1.frmMain()
            form.Show()
            form.Controls("TextBox1").Focus()
            ' &H100 is WM_KEYDOWN: a Tab key press takes the message loop's own path.
            For Each name In {"TextBox4", "TextBox2", "TextBox3"}
                ' Starting from TextBox1, each Tab press should move focus through TextBox4,
                ' TextBox2 and TextBox3 in that order.
                form.ActiveControl.PreProcessMessage(Message.Create(form.ActiveControl.Handle, &H100, New IntPtr(Keys.Tab), IntPtr.Zero))
                Assert.Equal(name, form.ActiveControl.Name)
            Next
        End Using
    End Sub

End Class
