Imports Xunit

''' <summary>
''' Drives the Dec2Hex program's Form1 through the Ui helpers, checking that its decimal and hex
''' boxes convert into each other on Enter or on leaving, and that bad input is reported. xUnit
''' makes a new instance per test, so each test gets a freshly shown form.
''' </summary>
Public Class Dec2HexTests
	Private ReadOnly form As New Dec2Hex.Form1()
	Private ReadOnly dec As Control
	Private ReadOnly hex As Control

	Public Sub New()
		form.Show()
		dec = Find(form, "txtDec")
		hex = Find(form, "txtHex")
	End Sub

	<Fact>
	Public Sub StartsAtZero()
		Assert.Equal("0", dec.Text)
		Assert.Equal("0", hex.Text)
	End Sub

	<Fact>
	Public Sub DecimalToHexOnEnterAndOnLeave()
		TypeInto(dec, "255")
		PressEnter(dec)
		Assert.Equal("FF", hex.Text)
		TypeInto(dec, "-1")
		LeaveBox(dec)
		' -1 shows as FFFFFFFF, its 32-bit two's complement.
		Assert.Equal("FFFFFFFF", hex.Text)
	End Sub

	<Fact>
	Public Sub HexToDecimalOnEnterAndOnLeave()
		TypeInto(hex, "ff")
		PressEnter(hex)
		Assert.Equal("255", dec.Text)
		TypeInto(hex, "FFFFFFFF")
		LeaveBox(hex)
		Assert.Equal("-1", dec.Text)
	End Sub

	<Fact>
	Public Sub FullWidthDigitsAreTaken()
		TypeInto(dec, "２５５")
		PressEnter(dec)
		Assert.Equal("FF", hex.Text)
	End Sub

	<Fact>
	Public Sub BadInputShowsMessageAndClearsOtherBox()
		TypeInto(dec, "12x")
		Assert.Equal(1, PressEnter(dec))
		Assert.Equal("", hex.Text)
		' Nine hex digits, more than 32 bits hold.
		TypeInto(hex, "100000000")
		Assert.Equal(1, LeaveBox(hex))
		Assert.Equal("", dec.Text)
	End Sub

	<Fact>
	Public Sub ExitClosesTheForm()
		Click(form, "btnExit")
		Assert.True(form.IsDisposed)
	End Sub
End Class
