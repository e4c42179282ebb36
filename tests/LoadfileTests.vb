''' <summary>
''' The error paths of Loadfile that the start and File > Open rest on.
''' </summary>
Public Class LoadfileTests
    <Fact>
    Sub ShortRowOrMissingFileReturnsFalse()
        Run(Sub()
                Dim f = Start()
                Dim title = f.Text
                Assert.False(Loadfile(TempCsv("h", "1,a,b,c", "2,too short")))
                Assert.Equal(2, LiveConfig.Buttons.Count)
                Assert.Equal(title, f.Text)
                Assert.False(Loadfile(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString, "none.csv")))
                Assert.Empty(LiveConfig.Buttons)
            End Sub)
    End Sub
End Class
