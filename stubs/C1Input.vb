' Stand-in for C1.Win.C1Input, a library that no registry serves. It holds only the members that
' the program calls: C1TextBox is a plain TextBox whose Value reads and writes its Text as a number.
Imports System.ComponentModel
Imports System.Globalization

Namespace C1.Win.C1Input

    Public Enum FormatTypeEnum
        PercentFloat = 5
        FloatedCurrency = 6
    End Enum

    <Flags()> Public Enum FormatInfoInheritFlags
        CustomFormat = 4
        NullText = 8
        EmptyAsNull = 16
        TrimStart = 64
        TrimEnd = 128
    End Enum

    <Flags()> Public Enum NumericInputKeyFlags
        F9 = 8
        Minus = 32
        Plus = 64
        X = 128
    End Enum

    Public Class FormatInfo
        Public Property FormatType As FormatTypeEnum
        Public Property Inherit As FormatInfoInheritFlags
    End Class

    Public Class ErrorInfo
        Public Property ShowErrorMessage As Boolean = True
    End Class

    Public Class C1TextBox
        Inherits TextBox
        Implements ISupportInitialize

        Public Property DataType As Type = GetType(String)
        Public Property FormatType As FormatTypeEnum
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        Public Property EmptyAsNull As Boolean
        Public ReadOnly Property ErrorInfo As New ErrorInfo
        Public Property NumericInputKeys As NumericInputKeyFlags
        Public Property UseColumnStyles As Boolean = True
        ''' <summary>Stored only: amounts of any length can be typed.</summary>
        Public Shadows Property MaxLength As Integer

        ''' <summary>
        ''' The Text read as DataType in the current culture; an empty Text is DBNull where
        ''' EmptyAsNull is set. Text that is no number throws.
        ''' </summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property Value As Object
            Get
                If Text = "" AndAlso EmptyAsNull Then Return DBNull.Value
                If DataType Is GetType(String) Then Return Text
                Return Convert.ChangeType(Double.Parse(Text, NumberStyles.Number, CultureInfo.CurrentCulture), DataType, CultureInfo.CurrentCulture)
            End Get
            Set(value As Object)
                If value Is Nothing OrElse TypeOf value Is DBNull Then
                    Text = ""
                ElseIf DataType Is GetType(String) Then
                    Text = value.ToString()
                Else
                    Text = Convert.ToDouble(value, CultureInfo.CurrentCulture).ToString("#,##0.##", CultureInfo.CurrentCulture)
                End If
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
