Imports Xunit
Imports ZenreNix.SliderBar

Public Class Tests
	<Fact>
	Public Sub BorderStylesKeepNamesAndNumbers()
		' Names are joined in the order Enum.GetNames returns them, so a renamed, added or
		' reordered member fails here.
		Assert.Equal("None Dashed Dotted Inset Outset Solid Adjust Bump Etched Flat Raised RaisedInner RaisedOuter Sunken SunkenInner SunkenOuter",
			String.Join(" ", [Enum].GetNames(GetType(MACBorderStyle))))
		' The sixteen members must hold exactly 0 through 15.
		Assert.Equal(Enumerable.Range(0, 16), [Enum].GetValues(GetType(MACBorderStyle)).Cast(Of Integer)())
	End Sub

	<Fact>
	Public Sub HandlerGetsSenderAndValue()
		Dim got As Object() = Nothing
		' The lambda writes both arguments into the captured array so the assertion can check
		' them.
		Dim handler As ValueChangedHandler = Sub(s, v) got = {s, v}
		' 2.5D is a Decimal literal.
		handler(Me, 2.5D)
		Assert.Equal(New Object() {Me, 2.5D}, got)
	End Sub
End Class
