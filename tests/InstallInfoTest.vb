''' <summary>
''' Checks by reflection that installinfo has 24 shared fields, each False, and that direct writes
''' show through reflection.
''' </summary>
Public Class InstallInfoTest
    <Fact>
    Public Sub ChoicesStartFalseAndAreSharedByEveryCaller()
        Dim fields = GetType(installinfo).GetFields()
        Assert.Equal(24, fields.Length)
        Assert.All(fields, Sub(f) Assert.False(CBool(f.GetValue(Nothing)), f.Name))
        ' Written directly, then read back by reflection, so both must reach the same shared
        ' field.
        installinfo.word = True
        Assert.True(CBool(GetType(installinfo).GetField("word").GetValue(Nothing)))
    End Sub
End Class
