<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormTests

    <Fact>
    Public Sub Opens_with_its_icon_and_the_start_button()
        Using f As New Frm_Main
            f.Show()
            Application.DoEvents()
            Assert.True(f.Visible)
            Assert.NotNull(f.Icon)
            Assert.True(f.btn_Start.Enabled)
        End Using
    End Sub

End Class
