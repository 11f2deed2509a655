' Declares an enumeration of border style choices and a delegate signature for handlers that
' receive a sender and a Decimal value.
#Region "Imports"

Imports System.ComponentModel.Design
Imports System.ComponentModel.Design.Serialization
Imports System.CodeDom
Imports System.Resources

Imports System.Drawing.Drawing2D
Imports System.Drawing.Text


#End Region

#Region "Enumerations"

#Region "Enum MACBorderStyle"

''' <summary>
''' None comes first, so it is the enumeration's default value, zero.
''' </summary>
Public Enum MACBorderStyle
	None
	Dashed
	Dotted
	Inset
	Outset
	Solid
	Adjust
	Bump
	Etched
	Flat
	Raised
	RaisedInner
	RaisedOuter
	Sunken
	SunkenInner
	SunkenOuter

   End Enum

#End Region

#End Region

#Region "Events"

#Region "ValueChangedHandler"

   Public Delegate Sub ValueChangedHandler(ByVal sender As Object, ByVal value As Decimal)

#End Region

#End Region
