'Each test opens the real Main_Form (its Load fills the data) and closes it after. Click calls a
'private handler as a click does and hands back the texts of the message boxes it showed, closing
'each as it opens.
Public MustInherit Class FormTest
    Implements IDisposable

    Protected Const Port As String = "/dev/ttyUSB0"
    Protected ReadOnly form As New Main_Form

    Protected Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Click("Close_Port_Button_Click")
        form.Dispose()
    End Sub

    Protected Function Click(ByVal handler As String) As List(Of String)
        Dim texts As New List(Of String)
        Dim closer As New Timer With {.Interval = 20}
        AddHandler closer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    Dim text As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If text IsNot Nothing Then
                        texts.Add(text.GetValue(box))
                        box.Close()
                    End If
                Next
            End Sub
        closer.Start()
        Try
            GetType(Main_Form).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {Nothing, EventArgs.Empty})
        Finally
            closer.Dispose()
        End Try
        Return texts
    End Function

    Protected Function Field(ByVal name As String) As Object
        Return GetType(Main_Form).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

    'Loads db/schema.sql afresh, after a test that saved.
    Protected Sub ReloadDatabase()
        Dim schema As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(FormTest).Assembly.Location), "../../../../db/schema.sql")
        Process.Start("sh", "-c ""mariadb < '" & schema & "'""").WaitForExit()
    End Sub

    Protected Function Row(ByVal id As Integer) As NORLALIXDataSet.Test_DataRow
        Return form.NORLALIXDataSet.Test_Data(id - 1)
    End Function

    'Lists the ports and picks the stand-in's, again until Test ATE gets its ready line (the
    'stand-in starts anew each time the port is closed). The list is emptied first, as on a new
    'window, since Mono's ListBox raises SelectedIndexChanged again when RemoveOtherItems removes
    'an item before the one picked.
    Protected Sub OpenPort()
        For attempt As Integer = 1 To 20
            Threading.Thread.Sleep(300)
            If Not IO.File.Exists(Port) Then Continue For
            form.Available_Ports_ListBox.Items.Clear()
            Click("Get_Ports_Button_Click")
            form.Available_Ports_ListBox.SelectedIndex = form.Available_Ports_ListBox.Items.Cast(Of String)().ToList().IndexOf(Port)
            Threading.Thread.Sleep(300)
            Try
                Click("Test_Button_Click")
            Catch ex As TargetInvocationException When TypeOf ex.InnerException Is IO.IOException
                'The link still led to the last stand-in's terminal, which was closing.
                Continue For
            End Try
            If form.Test_TextBox.Text = "AJ ATE Ready" Then Return
        Next
        Throw New TimeoutException("The board stand-in did not answer on " & Port)
    End Sub
End Class
