''' <summary>
''' Checks by reflection that the resources class exposes exactly 30 Bitmap properties and that each
''' one loads.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Sub chaque_image_des_ressources_se_charge()
        ' Only static non-public properties are searched, so a public Bitmap property would not be
        ' counted.
        Dim images = GetType(Global.WindowsApplication1.My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(30, images.Count)
        For Each p In images
            Assert.IsType(Of Bitmap)(p.GetValue(Nothing))
        Next
    End Sub

End Class
