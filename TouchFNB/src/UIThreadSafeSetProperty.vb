' Sets a control property named by a lambda so the write runs on the control's owning thread. The
' lambda is checked against the control's type, then the call re-enters itself through
' Control.Invoke when off-thread, or sets the property by reflection.
Imports System.Linq.Expressions
Friend Module UIThreadSafeSetProperty
	Public Delegate Sub SetPropertyThreadSafeDelegate(Of TResult)(ByVal control As Control, ByVal [Property] As Expression(Of Func(Of TResult)), ByVal value As TResult)

	<System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Design", "CA1006:DoNotNestGenericTypesInMemberSignatures")>
	Public Sub SetPropertyThreadSafe(Of TResult)(ByVal [this] As Control, ByVal [Property] As Expression(Of Func(Of TResult)), ByVal value As TResult)
		' A lambda whose body is not a member access, or names a field, fails here with a cast
		' exception rather than the ArgumentException below.
		Dim propertyInfo As Object = CType(CType([Property].Body, MemberExpression).Member, System.Reflection.PropertyInfo)

		If propertyInfo = Nothing OrElse Not CType(propertyInfo.ReflectedType, Type).IsAssignableFrom([this].GetType()) OrElse [this].GetType().GetProperty(propertyInfo.Name, propertyInfo.PropertyType) Is Nothing Then
			Throw New ArgumentException("The lambda expression 'property' must reference a valid property on this Control.")
		End If

		If [this].InvokeRequired Then
			' Invoke blocks until the re-entered call finishes on the UI thread, where
			' InvokeRequired is false and validation runs again.
			[this].Invoke(New SetPropertyThreadSafeDelegate(Of TResult)(AddressOf SetPropertyThreadSafe), New Object() {[this], [Property], value})
		Else
			[this].[GetType]().InvokeMember(propertyInfo.Name, System.Reflection.BindingFlags.SetProperty, Nothing, [this], New Object() {value})
		End If
	End Sub
End Module
