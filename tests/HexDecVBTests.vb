Imports Xunit

''' <summary>
''' Drives the HexDecVB program's Form1, whose two NumericUpDown boxes show one value in decimal and
''' in hexadecimal, checking that a change in either box shows up in the other. xUnit makes a new
''' instance per test, so each test starts on a fresh form.
''' </summary>
Public Class HexDecVBTests
    Private ReadOnly form As New HexDecVB.Form1()
    Private ReadOnly dec As NumericUpDown
    Private ReadOnly hex As NumericUpDown

    Public Sub New()
        form.Show()
        dec = CType(Find(form, "numUDDec"), NumericUpDown)
        hex = CType(Find(form, "numUDHex"), NumericUpDown)
    End Sub

    <Fact>
    Public Sub StartsAtZeroWithHexBoxAndRangeBeyondInteger()
        Assert.Equal("0", dec.Text)
        Assert.Equal("0", hex.Text)
        Assert.True(hex.Hexadecimal)
        ' 2^40 is 16^10, so hex shows 1 and ten zeros, past Integer range.
        dec.Value = 2D ^ 40
        Assert.Equal("10000000000", hex.Text)
    End Sub

    <Fact>
    Public Sub DecimalShowsAsHex()
        dec.Value = 255
        Assert.Equal("FF", hex.Text)
        TypeInto(dec, "4096")
        LeaveBox(dec)
        Assert.Equal("1000", hex.Text)
        TypeInto(dec, "9223372036854775808")
        LeaveBox(dec)
        Assert.Equal("7FFFFFFFFFFFFFFF", hex.Text)
    End Sub

    <Fact>
    Public Sub HexShowsAsDecimal()
        TypeInto(hex, "FF")
        LeaveBox(hex)
        Assert.Equal("255", dec.Text)
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Click(form, "btnExit")
        Assert.True(form.IsDisposed)
    End Sub
End Class
