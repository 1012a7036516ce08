''' <summary>
''' Checks that five bitmap resources each load as a 48 by 48 image, both with no resource culture
''' set and with fr-FR set.
''' </summary>
Public Class ResourcesTests

    <Global.Xunit.Fact()>
    Public Sub EachImageIsThePlaceholderBitmapWithOrWithoutACulture()
        For Each culture In New Global.System.Globalization.CultureInfo() {Nothing, New Global.System.Globalization.CultureInfo("fr-FR")}
            Global.My.Resources.Resources.Culture = culture
            For Each image In New Global.System.Drawing.Bitmap() {Global.My.Resources.Resources._1343502005_EjectHot, Global.My.Resources.Resources._1343502149_dvd_burn, Global.My.Resources.Resources._1343502855_CD_add, Global.My.Resources.Resources.priberex, Global.My.Resources.Resources.pbar}
                Global.Xunit.Assert.Equal(New Global.System.Drawing.Size(48, 48), image.Size)
            Next
        Next
        ' Resets the shared culture so later tests look resources up through the current UI
        ' culture again.
        Global.My.Resources.Resources.Culture = Nothing
    End Sub
End Class
