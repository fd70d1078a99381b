Imports Xunit

Namespace Tests

    Public Class GarviTecTests

        <Fact>
        Public Sub Lng_gives_the_programs_Farsi_caption_and_falls_back_to_the_text()
            Assert.Equal("Debit", garviTec.Class_lg.lng("Debit", 1))
            Assert.Equal("بدهکار", garviTec.Class_lg.lng("Debit", 2))
            Assert.Equal("توضیحات", garviTec.Class_lg.lng("DETAILS", 2))
            Assert.Equal("Balance in Words:", garviTec.Class_lg.lng("Balance in Words:", 2))
        End Sub

    End Class

End Namespace
