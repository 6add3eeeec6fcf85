''' <summary>
''' Runs the real application loop and reads the main form's captions from inside it, then checks
''' them against the Spanish texts.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub ProgramShowsMainWindowWithSpanishCaptions()
        Dim captions As New List(Of String)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   ' Stopping first keeps the handler from firing a second time
                                   ' while the form is read and closed.
                                   timer.Stop()
                                   Dim form = CType(Application.OpenForms("Form1"), Form1)
                                   captions.AddRange({form.cmdAbrir.Text, form.GroupBox4.Text, form.AcercaDeToolStripMenuItem.Text, form.Label1.Text})
                                   form.Close()
                               End Sub
        timer.Start()
        ' Run blocks in the UI message loop, which is what lets the Windows Forms timer tick and
        ' find Form1 open.
        Call New My.MyApplication().Run(New String() {})
        Assert.Equal({"Abrir", "Puerto:", "Acerca de", "?"}, captions)
    End Sub
End Class
