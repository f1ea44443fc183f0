''' <summary>
''' Job 1: the program's own start. Runs the entry point that MyType WindowsForms compiles into
''' CandyWars.exe; a timer looks at the window it opens and then closes it.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Start_OpensTheGameWindowUnderItsPicture_AndEndsWhenItCloses()
        Dim title As String = Nothing
        Dim pictureOnTop, compatibleText As Boolean
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick, Sub()
                                        Dim window = Application.OpenForms.OfType(Of CandyWars.Form1).FirstOrDefault()
                                        If window Is Nothing Then Return
                                        title = window.Text
                                        Dim picture = window.Controls.Find("picRybo", True).Single()
                                        pictureOnTop = picture.Visible AndAlso window.Controls.GetChildIndex(picture) = 0
                                        compatibleText = DirectCast(window.Controls.Find("lblInterestRate", True).Single(), Label).UseCompatibleTextRendering
                                        window.Close()
                                    End Sub
            closer.Start()
            GetType(CandyWars.Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        End Using
        Assert.Equal("Candy Wars 1.4", title)
        Assert.True(pictureOnTop)
        'Mono shows the AutoSize, 3D-bordered interest rate label only with compatible text rendering.
        Assert.True(compatibleText)
    End Sub

End Class
