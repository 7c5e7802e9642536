''' <summary>
''' Checks the legal notice shows only for load counts 0 and 1, and each load adds one.
''' </summary>
Public Class InformationTests

    <Fact>
    Sub LegalNoticeOpensOnTheFirstTwoLoads()
        For Count = 0 To 2
            Dim W = NewWindow(Count)
            Assert.Equal(Count < 2, MyProject.Forms.LegalNotice.Visible)
            Assert.Equal(CStr(Count + 1), W.ApplicationLoadCount.Text)
        Next
    End Sub

End Class
