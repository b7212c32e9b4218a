' Extends the .NET DataSet and declares nine delegate types, each tied to one row kind. Every
' delegate takes an Object sender and a change-event argument specific to that row kind, so a
' handler sees the typed argument rather than a general one.
Partial Public Class AccountHolidayType
	Inherits Global.System.Data.DataSet

	''' <summary>
	''' A method attached through this delegate must accept exactly an Object and an
	''' AccountHolidayTypeDetailRowChangeEvent. The eight delegates below share this two-parameter
	''' shape and differ only in their argument type.
	''' </summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Public Delegate Sub AccountHolidayTypeDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountHolidayTypeDetailRowChangeEvent)

	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Public Delegate Sub AccountHolidayTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountHolidayTypeRowChangeEvent)

	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Public Delegate Sub HolidayYearRowChangeEventHandler(ByVal sender As Object, ByVal e As HolidayYearRowChangeEvent)

	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Public Delegate Sub MasterHolidayTypeDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As MasterHolidayTypeDetailRowChangeEvent)

	''' <summary>
	''' This delegate and the four after it carry argument types whose names begin with vue. Those
	''' names are kept as they stand.
	''' </summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Public Delegate Sub vueAccountEmployeeHolidayTypesWithDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As vueAccountEmployeeHolidayTypesWithDetailRowChangeEvent)

	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Public Delegate Sub vueAccountHolidayEmployeeRowChangeEventHandler(ByVal sender As Object, ByVal e As vueAccountHolidayEmployeeRowChangeEvent)

	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Public Delegate Sub vueAccountHolidaySelectRowChangeEventHandler(ByVal sender As Object, ByVal e As vueAccountHolidaySelectRowChangeEvent)

	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Public Delegate Sub vueAccountHolidayTypeDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As vueAccountHolidayTypeDetailRowChangeEvent)

	''' <summary>
	''' This is the last of the nine delegates.
	''' </summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
	Public Delegate Sub vueAccountHolidayTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As vueAccountHolidayTypeRowChangeEvent)

End Class
