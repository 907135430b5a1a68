' Small replacement for the VB6 support library VBLibrary (not available here): raising a VB6
' component's events, with only the members that CRCalendar's files use.

Namespace Events
  ''' <summary>A VB6 event with no arguments, such as Change.</summary>
  Public Delegate Sub VB6EventHandler()
End Namespace

''' <summary>A VB6 component: the sender of the events that these classes raise.</summary>
Public Interface IVB6Component
End Interface

Public NotInheritable Class VB6EventDispatcher
  ''' <summary>Raises the sender's event to every handler that the host added.</summary>
  Public Shared Sub Raise(ByVal sender As IVB6Component, ByVal eventName As String, ByVal ParamArray args() As Object)
    Dim field As FieldInfo = VB6Utils.EventField(sender, eventName)
    If field Is Nothing Then Exit Sub
    For Each handler As [Delegate] In VB6Utils.Handlers(field, sender)
      handler.DynamicInvoke(args)
    Next
  End Sub
End Class

Public NotInheritable Class VB6Utils
  ''' <summary>
  ''' Hands each handler of the sender's event to the dispatcher nested beside it, named after the
  ''' event (TrapErroEventDispatcher), as a plain handler (a negative index).
  ''' </summary>
  Public Shared Sub DispatchEvent(ByVal sender As IVB6Component, ByVal eventName As String, ByVal args() As Object)
    Dim field As FieldInfo = EventField(sender, eventName)
    If field Is Nothing Then Exit Sub
    Dim dispatcher As VB6EventDispatcherBase = DirectCast(Activator.CreateInstance(field.DeclaringType.GetNestedType(eventName & "EventDispatcher")), VB6EventDispatcherBase)
    For Each handler As [Delegate] In Handlers(field, sender)
      dispatcher.Dispatch(handler, -1, args)
    Next
  End Sub

  ' Visual Basic keeps the handlers of an event E in the field EEvent of the class declaring it.
  Friend Shared Function EventField(ByVal sender As Object, ByVal eventName As String) As FieldInfo
    Dim type As Type = sender.GetType()
    Do While type IsNot Nothing
      Dim field As FieldInfo = type.GetField(eventName & "Event", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
      If field IsNot Nothing Then Return field
      type = type.BaseType
    Loop
    Return Nothing
  End Function

  Friend Shared Function Handlers(ByVal field As FieldInfo, ByVal sender As Object) As [Delegate]()
    Dim handler As [Delegate] = DirectCast(field.GetValue(sender), [Delegate])
    If handler Is Nothing Then Return New [Delegate]() {}
    Return handler.GetInvocationList()
  End Function
End Class

''' <summary>
''' Base of a component's nested event dispatcher. Its EventHandler takes the event of one
''' element of a host's control array and passes it on through the Interceptor.
''' </summary>
Public MustInherit Class VB6EventDispatcherBase
  Public Interceptor As VB6EventInterceptor

  Public MustOverride Sub Dispatch(ByVal handler As [Delegate], ByVal index_ As Short, ByVal ParamArray args() As Object)
End Class

''' <summary>Passes an element's event on to its array's handler, with the element's index.</summary>
Public Class VB6EventInterceptor
  Private ReadOnly mDispatcher As VB6EventDispatcherBase
  Private ReadOnly mHandler As [Delegate]
  Private ReadOnly mIndex As Short

  Public Sub New(ByVal dispatcher As VB6EventDispatcherBase, ByVal handler As [Delegate], ByVal index As Short)
    mDispatcher = dispatcher
    mHandler = handler
    mIndex = index
  End Sub

  Public Sub DispatchEvent(ByVal args() As Object)
    mDispatcher.Dispatch(mHandler, mIndex, args)
  End Sub
End Class
