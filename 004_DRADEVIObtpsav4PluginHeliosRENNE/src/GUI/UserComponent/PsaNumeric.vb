Imports System.Windows.Forms

Namespace GUI.UserComponent

    ''' <summary>
    ''' Numeric input whose value is also read as the text shown (ValueText), with the control's
    ''' decimal places.
    ''' </summary>
    Public Class PsaNumeric
        Inherits NumericUpDown

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            MyBase.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>
        ''' The value as shown, with DecimalPlaces digits after the point; setting it parses the
        ''' text and keeps the value within Minimum and Maximum.
        ''' </summary>
        Public Property ValueText() As String
            Get
                Return Me.Value.ToString("F" & Me.DecimalPlaces.ToString(), Globalization.CultureInfo.InvariantCulture)
            End Get
            Set(ByVal value As String)
                Dim decValue As Decimal
                If Decimal.TryParse(value, Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, decValue) Then
                    Me.Value = Math.Min(Me.Maximum, Math.Max(Me.Minimum, decValue))
                End If
            End Set
        End Property

    End Class

End Namespace
