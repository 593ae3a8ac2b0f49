Imports VcAutoConvert

''' <summary>
''' CheckRegistered's answer to serials that fail each of its checks. The assembly's file version
''' is 1.0, so digit 1 of part 4 must be 1 and digit 6 must be 0.
''' </summary>
Public Class CheckRegisteredTests
    Implements IDisposable

    Private ReadOnly Form As frm_Main

    Public Sub New()
        ResetRegistry()
        Form = New frm_Main()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    Private Function Check(ByVal Serial As String) As Boolean
        Return CBool(CallPrivate(Form, "CheckRegistered", Serial))
    End Function

    <Fact>
    Public Sub WrongSerialsAreRefusedAtEachCheck()
        Assert.False(Check("Unregistered-GX-90900-91292100"))
        Assert.False(Check("VB-GX-90900-91292100"))
        Assert.False(Check("VA-GY-90900-91292100"))
        ' Part 3: digits summing to 15, then to 18 with an odd sum at positions 0, 2 and 4.
        Assert.False(Check("VA-GX-12345-91292100"))
        Assert.False(Check("VA-GX-99000-91292100"))
        ' Part 4: a major version digit of 2, a minor version digit of 1.
        Assert.False(Check("VA-GX-90900-92292100"))
        Assert.False(Check("VA-GX-90900-91292110"))
        ' Part 4: digits summing to 23, then to 24 with an even sum at positions 2, 4 and 6.
        Assert.False(Check("VA-GX-90900-91292000"))
        Assert.False(Check("VA-GX-90900-91292100"))
    End Sub

    <Fact>
    Public Sub MalformedSerialsThrow()
        Assert.Throws(Of IndexOutOfRangeException)(Function() Check("VA"))
        Assert.Throws(Of ArgumentOutOfRangeException)(Function() Check("VA-GX-909"))
        Assert.Throws(Of InvalidCastException)(Function() Check("VA-GX-9a900-91292100"))
        Assert.Throws(Of IndexOutOfRangeException)(Function() Check("VA-GX-90900"))
        Assert.Throws(Of ArgumentOutOfRangeException)(Function() Check("VA-GX-90900-9129"))
    End Sub

End Class
