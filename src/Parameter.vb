''' <summary>
''' Holds a named number parsed from text and produces values between a start and an end. The
''' constructor sets both ends to the parsed number. Callers then change StartValue or EndValue and
''' read interpolated text from GetValueAt, with commas turned to dots.
''' </summary>
Public Class Parameter
    Private _Name As String
    Public ReadOnly Property Name As String
        Get
            Return _Name
        End Get
    End Property
    Private _OldTextValue As String
    Public ReadOnly Property OldTextValue As String
        Get
            Return _OldTextValue
        End Get
    End Property
    Sub New(Name As String, OldTextValue As String)
        _Name = Name
        _OldTextValue = OldTextValue
        ' The dot becomes a comma, which the French culture reads as decimal separator whatever
        ' the machine's culture; non-numeric text throws.
        Dim ReadValue = Decimal.Parse(OldTextValue.Replace(".", ","), Globalization.CultureInfo.GetCultureInfo("fr-FR"))
        ' Both ends start equal, so GetValueAt returns the parsed value at any progress until a
        ' caller changes one of them.
        _StartValue = ReadValue
        _EndValue = ReadValue
    End Sub
    Private _StartValue As Decimal
    Property StartValue As Decimal
        Get
            Return _StartValue
        End Get
        Set(value As Decimal)
            _StartValue = value
        End Set
    End Property
    ReadOnly Property StartValueText As String
        Get
            ' ToString follows the current culture, so a comma decimal separator is turned into a
            ' dot here.
            Return _StartValue.ToString.Replace(",", ".")
        End Get
    End Property
    Private _EndValue As Decimal
    Property EndValue As Decimal
        Get
            Return _EndValue
        End Get
        Set(value As Decimal)
            _EndValue = value
        End Set
    End Property
    ReadOnly Property EndValueText As String
        Get
            Return _EndValue.ToString.Replace(",", ".")
        End Get
    End Property
    Public ReadOnly Property Text As String
        Get
            ' The name is wrapped in braces, so the name x gives "{x}".
            Return "{" & _Name & "}"
        End Get
    End Property
    Function GetValueAt(Progress As Decimal) As String
        ' Progress is a fraction, not 0 to 100: start 2, end 4 and 0.25 give "2.50". Values
        ' outside 0 to 1 extrapolate.
        Return ((EndValue - StartValue) * Progress + StartValue).ToString.Replace(",", ".")
    End Function
End Class
