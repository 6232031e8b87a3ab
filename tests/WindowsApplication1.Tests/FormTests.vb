''' <summary>
''' Drives Form1 through its message loop, using Until to start a 50 ms timer on the calling thread
''' that runs its check each tick until it returns True, so the timer is started before the blocking
''' call whose window it waits for and ticks inside that call's loop. The first test runs the
''' program's entry point on a background STA thread, records the title and captions once Form1 is
''' visible, clicks Chiudi and allows 60 seconds for the thread to end. The second opens Sfoglia's
''' dialog twice through its private fields, typing the installation's exe path and pressing OK,
''' then typing /tmp and pressing Cancel, and expects TextBox1 to hold that exe path both times.
''' </summary>
Public Class FormTests

    ''' <summary>Runs check on a timer of the current thread, each tick, until it returns True.</summary>
    Private Shared Function Until(ByVal check As Func(Of Boolean)) As Timer
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick, Sub() If check() Then timer.Stop()
        timer.Start()
        Return timer
    End Function

    <Fact>
    Public Sub Start_OpensTheWindow_AndChiudiEndsTheProgram()
        Dim seen As String = Nothing
        Dim program As New Threading.Thread(
            Sub()
                Using Until(Function()
                                Dim form As WindowsApplication1.Form1 = Application.OpenForms.OfType(Of WindowsApplication1.Form1)().FirstOrDefault()
                                If form Is Nothing OrElse Not form.Visible Then Return False
                                seen = String.Join("|", form.Text, form.Label1.Text, form.Button1.Text, form.Button2.Text, form.Button3.Text)
                                form.Button3.PerformClick()
                                Return True
                            End Function)
                    ' The program's own start: My.Application creates Form1 and runs until it closes.
                    GetType(WindowsApplication1.Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
                End Using
            End Sub) With {.IsBackground = True}
        program.SetApartmentState(Threading.ApartmentState.STA)
        program.Start()

        Assert.True(program.Join(TimeSpan.FromSeconds(60)), "the program did not end")
        Assert.Equal("Importazione anagrafiche|Percorso di origine:|Sfoglia...|Avvia|Chiudi", seen)
    End Sub

    <Fact>
    Public Sub Sfoglia_OkPutsTheChosenPathInTheBox_CancelLeavesIt()
        Dim chosen As String = NewInstallation()
        Using form As New WindowsApplication1.Form1()
            form.Show()
            For Each answer As String In {"openSaveButton", "cancelButton"}
                ' The dialog's own file name box and buttons.
                Dim dialog As OpenFileDialog = form.OpenFileDialog1
                Dim field As Func(Of String, Object) = Function(name) GetType(FileDialog).GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog)
                Using Until(Function()
                                If Not CType(field("form"), Form).Visible Then Return False
                                CType(field("fileNameComboBox"), ComboBox).Text = If(answer = "openSaveButton", chosen, "/tmp")
                                CType(field(answer), Button).PerformClick()
                                Return True
                            End Function)
                    form.Button1.PerformClick()
                End Using
                Assert.Equal(chosen, form.TextBox1.Text)
            Next
        End Using
    End Sub
End Class
