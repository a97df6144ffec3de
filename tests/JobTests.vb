''' <summary>One test a job of shared/PLAN.md, through the real program.</summary>
<Collection("screen")>
Public Class JobTests

    <Fact>
    Public Sub Job01_StartSignsInAndLaysOutTheScreen()
        Using s As New ProgramScreen
            Assert.Equal("MT1208 仕入先マスタ メンテナンス", s.Run(Function() s.Form.Text))
            Assert.Equal("仕入先マスタ メンテナンス", s.Header(0))
            Assert.Equal("東西ホールディングス株式会社", s.Header(1))
            Assert.Equal("Ver 1.0.0.0", s.Header(2))
            Assert.Equal({"10", "3", "101", "山田 太郎"}, {s.Header(4), s.Header(6), s.Header(8), s.Header(9)})
            ' Placed where the screen definition puts them.
            Assert.Equal(New Point(161, 209), s.Run(Function() s.Box("txtSI6").Location))
            Assert.Equal(New Point(8, 209), s.Run(Function() s.Form.Controls("lblSI6").Location))
            Assert.True(s.Shown("txtSI65"))
            Assert.Equal("フリー", s.Mode())
        End Using
    End Sub

    <Fact>
    Public Sub Job02_LookUpShowsTheRecordInChangeMode()
        Using s As New ProgramScreen
            s.Enter("txtCD", "1001")
            Assert.Equal("東西商事", s.Text("txtNM"))
            Assert.Equal("100-0001", s.Text("txtSI6"))
            Assert.Equal("変更", s.Mode())
        End Using
    End Sub

End Class
