' Stand-in for Microsoft.VisualBasic.Compatibility.VB6 (the VB6 compatibility library), which is
' not to be had here: only the members that the program's forms call, doing the real work.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>A VB6 control array: controls of one kind, each under a Short index.</summary>
    Public MustInherit Class ControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly Elements As New Dictionary(Of Short, T)

        Protected Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As T
            Get
                Return Elements(Index)
            End Get
        End Property

        Public Sub SetIndex(ByVal Element As T, ByVal Index As Short)
            Elements(Index) = Element
            HookEvents(Element)
        End Sub

        Public Function GetIndex(ByVal Element As T) As Short
            For Each Pair As KeyValuePair(Of Short, T) In Elements
                If Pair.Value Is Element Then Return Pair.Key
            Next
            Throw New ArgumentException("The control is not an element of this array.")
        End Function

        ''' <summary>Passes the element's events on as the array's, with the element as sender.</summary>
        Protected Overridable Sub HookEvents(ByVal Element As T)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ButtonArray
        Inherits ControlArray(Of Button)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits ControlArray(Of TextBox)
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class LabelArray
        Inherits ControlArray(Of Label)
        Public Event DoubleClick As EventHandler
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
        Protected Overrides Sub HookEvents(ByVal Element As Label)
            AddHandler Element.DoubleClick, Sub(Sender, E) RaiseEvent DoubleClick(Sender, E)
        End Sub
    End Class

    Public Class RadioButtonArray
        Inherits ControlArray(Of RadioButton)
        Public Event CheckedChanged As EventHandler
        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
        Protected Overrides Sub HookEvents(ByVal Element As RadioButton)
            AddHandler Element.CheckedChanged, Sub(Sender, E) RaiseEvent CheckedChanged(Sender, E)
        End Sub
    End Class

    Public Module Support

        ''' <summary>A new font of the same face and style at the given point size.</summary>
        Public Function FontChangeSize(ByVal CurrentFont As Font, ByVal Size As Decimal) As Font
            Return New Font(CurrentFont.FontFamily, CSng(Size), CurrentFont.Style, GraphicsUnit.Point, CurrentFont.GdiCharSet)
        End Function

        ''' <summary>
        ''' Formats as VB6 did. For a date, "m" is the minute straight after an hour or before
        ''' seconds and the month elsewhere, "h" is the 24-hour hour and "n" the minute.
        ''' </summary>
        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            If Not TypeOf Expression Is Date Then Return Strings.Format(Expression, Style)
            Dim DateStyle As New System.Text.StringBuilder
            Dim AfterHour As Boolean = False
            Dim Pos As Integer = 0
            Do While Pos < Style.Length
                Dim Letter As Char = Char.ToLowerInvariant(Style(Pos))
                Dim Length As Integer = 1
                Do While Pos + Length < Style.Length AndAlso Char.ToLowerInvariant(Style(Pos + Length)) = Letter
                    Length += 1
                Loop
                Select Case Letter
                    Case "m"c
                        Dim Rest As String = Style.Substring(Pos + Length).TrimStart(" "c, ":"c)
                        Dim IsMinute As Boolean = AfterHour OrElse Rest.StartsWith("s", StringComparison.OrdinalIgnoreCase)
                        DateStyle.Append(If(IsMinute, "m"c, "M"c), Length)
                    Case "h"c
                        DateStyle.Append("H"c, Length)
                    Case "n"c
                        DateStyle.Append("m"c, Length)
                    Case Else
                        DateStyle.Append(Style, Pos, Length)
                End Select
                If Char.IsLetter(Letter) Then AfterHour = (Letter = "h"c)
                Pos += Length
            Loop
            Return CDate(Expression).ToString(DateStyle.ToString())
        End Function

    End Module

End Namespace
