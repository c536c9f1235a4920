''' <summary>
''' Checks start-up, Exit and FormDBoption. Running the application object must show the master
''' module titled for 2021-2022 with four buttons; a timer reads and closes it, since Run does not
''' return while the form is open. Button3 must dispose the form, and each FormDBoption button must
''' set its own dbAction.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub ProgramOpensOnTheMasterModule()
        Dim shown As Form = Nothing
        Dim buttons As New List(Of String)
        Using tick As New Timer With {.Interval = 100}
            AddHandler tick.Tick,
                Sub()
                    ' Ticks before the first form appears do nothing. The first tick that finds a
                    ' form stops the timer, so the form is read only once, and closing it lets Run
                    ' return.
                    If Application.OpenForms.Count = 0 Then Return
                    tick.Stop()
                    shown = Application.OpenForms(0)
                    For Each c As Control In shown.Controls
                        If TypeOf c Is Button Then buttons.Add(c.Text)
                    Next
                    shown.Close()
                End Sub
            tick.Start()
            Call New Global.Galtador.My.MyApplication().Run(New String() {})
        End Using
        Assert.IsType(Of FormASIMasterModule)(shown)
        Assert.Equal("ASI 2021-2022 Master Module", shown.Text)
        Assert.Equal(4, buttons.Count)
    End Sub

    <Fact>
    Public Sub ExitClosesTheMasterModule()
        Dim f As New FormASIMasterModule
        f.Show()
        f.Button3.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub EachOptionButtonGivesItsAction()
        Dim pick = Function(click As Action(Of FormDBoption)) As CONVERTDB
                       Dim opt As New FormDBoption
                       opt.SetText("E:\GALTADOR_1Jan2022.accdb")
                       Using Answer(Sub(f) click(CType(f, FormDBoption)))
                           opt.ShowDialog()
                       End Using
                       Assert.Contains("E:\GALTADOR_1Jan2022.accdb", opt.Label1.Text)
                       Return opt.dbAction
                   End Function
        Assert.Equal(CONVERTDB.AppendConvert, pick(Sub(f) f.Append_Button.PerformClick()))
        Assert.Equal(CONVERTDB.ReplaceConvert, pick(Sub(f) f.Replace_Button.PerformClick()))
        Assert.Equal(CONVERTDB.CancelConvert, pick(Sub(f) f.Cancel_Button.PerformClick()))
        ' Closing without a button leaves dbAction at its starting value, CancelConvert.
        Assert.Equal(CONVERTDB.CancelConvert, pick(Sub(f) f.Close()))
    End Sub
End Class
