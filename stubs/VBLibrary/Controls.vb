' Small replacement for the VB6 support library VBLibrary (not available here): the controls and
' the user control's life cycle, with only the members that CRCalendar's files use.

''' <summary>
''' A VB6 user control: Initialize runs once, when InitializeComponents has built the controls and
''' sets ObjectIsInitializing to False; Show is raised when the control is shown on its host's form.
''' </summary>
Public Class VB6UserControl
  Inherits UserControl
  Implements IVB6Component, ISupportInitialize

  Public Shadows Event Show()

  Private mInitializing As Boolean
  Private mInitialized As Boolean

  Protected Property ObjectIsInitializing() As Boolean
    Get
      Return mInitializing
    End Get
    Set(ByVal Value As Boolean)
      mInitializing = Value
      If Not Value AndAlso Not mInitialized Then
        mInitialized = True
        UserControl_Initialize_VB6()
      End If
    End Set
  End Property

  Protected Overridable Sub InitializeComponents()
  End Sub

  Protected Overridable Sub UserControl_Initialize_VB6()
  End Sub

  Protected Overrides Sub OnLoad(ByVal e As EventArgs)
    MyBase.OnLoad(e)
    RaiseEvent Show()
  End Sub

  Public Sub BeginInit() Implements ISupportInitialize.BeginInit
  End Sub

  Public Sub EndInit() Implements ISupportInitialize.EndInit
  End Sub
End Class

Public Enum VB6BorderStyleConstants
  None = 0
  FixedSingle = 1
End Enum

Public Enum VB6BackStyleConstants
  Transparent = 0
  Opaque = 1
End Enum

Public Class VB6Label
  Inherits Label

  Private mOpaqueBackColor As Color

  Public Property Caption() As String
    Get
      Return Text
    End Get
    Set(ByVal Value As String)
      Text = Value
    End Set
  End Property

  ' Same values as Windows Forms' BorderStyle None and FixedSingle.
  Public Shadows Property BorderStyle() As VB6BorderStyleConstants
    Get
      Return CType(MyBase.BorderStyle, VB6BorderStyleConstants)
    End Get
    Set(ByVal Value As VB6BorderStyleConstants)
      MyBase.BorderStyle = CType(Value, System.Windows.Forms.BorderStyle)
    End Set
  End Property

  ' Transparent lets what lies behind show through; Opaque brings the BackColor back.
  Public Property BackStyle() As VB6BackStyleConstants
    Get
      Return If(BackColor = Color.Transparent, VB6BackStyleConstants.Transparent, VB6BackStyleConstants.Opaque)
    End Get
    Set(ByVal Value As VB6BackStyleConstants)
      If Value = BackStyle Then Exit Property
      If Value = VB6BackStyleConstants.Transparent Then
        mOpaqueBackColor = BackColor
        BackColor = Color.Transparent
      Else
        BackColor = mOpaqueBackColor
      End If
    End Set
  End Property
End Class

Public Class VB6TextBox
  Inherits TextBox
End Class

Public Class VB6Frame
  Inherits GroupBox
End Class

''' <summary>
''' A VB6 control array: each element's index is the number at the end of its name (Label8_015 is
''' 15), and its Click calls the method named after the array, Label8_Click(ByRef Index As Short),
''' of the first form or control holding it that has one.
''' </summary>
Public Class VB6ControlArray(Of T As Control)
  Private ReadOnly mItems As New Dictionary(Of Short, T)

  Public Sub New(ByVal controls() As T)
    For Each element As T In controls
      mItems.Add(IndexOf(element.Name), element)
      AddHandler element.Click, AddressOf Element_Click
    Next
  End Sub

  Default Public ReadOnly Property Item(ByVal index As Short) As T
    Get
      Return mItems(index)
    End Get
  End Property

  Private Sub Element_Click(ByVal sender As Object, ByVal e As EventArgs)
    Dim element As Control = DirectCast(sender, Control)
    Dim name As String = element.Name
    Dim args() As Object = {IndexOf(name)}
    Dim holder As Control = element.Parent
    Do While holder IsNot Nothing
      Dim handler As MethodInfo = holder.GetType().GetMethod(name.Substring(0, name.LastIndexOf("_"c)) & "_Click", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
      If handler IsNot Nothing Then
        handler.Invoke(holder, args)
        Exit Sub
      End If
      holder = holder.Parent
    Loop
  End Sub

  Private Shared Function IndexOf(ByVal name As String) As Short
    Return CShort(name.Substring(name.LastIndexOf("_"c) + 1))
  End Function
End Class

''' <summary>Like ProgId: the VB6 name of the class.</summary>
<AttributeUsage(AttributeTargets.Class)> _
Public Class VB6ObjectAttribute
  Inherits Attribute

  Public ReadOnly Value As String

  Public Sub New(ByVal progId As String)
    Value = progId
  End Sub
End Class
