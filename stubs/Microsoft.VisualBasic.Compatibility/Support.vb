' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which this
' machine cannot have: the support functions that the program calls, written from those callers.
Public Module Support

    Private Const TwipsPerPixel As Single = 15

    Public Function TwipsToPixelsX(ByVal X As Double) As Single
        Return CSng(X / TwipsPerPixel)
    End Function

    Public Function TwipsToPixelsY(ByVal Y As Double) As Single
        Return CSng(Y / TwipsPerPixel)
    End Function

    Public Function PixelsToTwipsX(ByVal X As Double) As Single
        Return CSng(X * TwipsPerPixel)
    End Function

    Public Function PixelsToTwipsY(ByVal Y As Double) As Single
        Return CSng(Y * TwipsPerPixel)
    End Function

    Public Function GetItemString(ByVal LB As ComboBox, ByVal Index As Integer) As String
        Return LB.GetItemText(LB.Items(Index))
    End Function

    Public Function TabLayout(ByVal ParamArray Args() As Object) As String
        Return String.Join(vbTab, Args)
    End Function

    ''' <summary>
    ''' Strings.Format with VB6's date rules: a String that holds a date or time is formatted as
    ''' that date or time, and "mm" is the month unless it follows an hour, where it is minutes.
    ''' </summary>
    Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
        If TypeOf Expression Is String AndAlso Not IsNumeric(Expression) AndAlso IsDate(Expression) Then
            Expression = CDate(Expression)
        End If
        If Not TypeOf Expression Is Date Then Return Strings.Format(Expression, Style)
        Dim Net As New System.Text.StringBuilder
        Dim AfterHour As Boolean
        Dim i As Integer = 0
        While i < Style.Length
            Dim c As Char = Style(i)
            If c = "m"c AndAlso i + 1 < Style.Length AndAlso Style(i + 1) = "m"c Then
                Net.Append(If(AfterHour, "mm", "MM"))
                AfterHour = False
                i += 2
                Continue While
            End If
            If c = "h"c Or c = "H"c Then
                AfterHour = True
            ElseIf Char.IsLetter(c) Then
                AfterHour = False
            End If
            Net.Append(c)
            i += 1
        End While
        Return Strings.Format(Expression, Net.ToString())
    End Function

End Module
