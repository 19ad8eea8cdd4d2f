Imports クイズゲーム.My

Public Class TitleTests

    <Fact>
    Public Sub 受付ボタンで受付が開く()
        Ui.Run(Sub()
                   MyProject.Forms.Title.Show()
                   MyProject.Forms.Title.Button1.PerformClick()
                   ' The click must open 受付 and leave Title shown, so both forms are expected to
                   ' be visible afterwards.
                   Assert.True(MyProject.Forms.受付.Visible)
                   Assert.True(MyProject.Forms.Title.Visible)
               End Sub)
    End Sub
End Class
