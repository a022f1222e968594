' Stand-in for OpenNETCF.Windows.Forms.DateTimePicker (Pocket PC control library, not served by any
' registry): the desktop DateTimePicker does the work. Its Text setter throws under Mono on text that
' is no date, such as the designer's "DateTimePicker1", so such text is ignored here.

Public Enum DateTimePickerFormat
    [Long] = System.Windows.Forms.DateTimePickerFormat.Long
End Enum

Public Class DateTimePicker
    Inherits System.Windows.Forms.DateTimePicker

    Public Shadows Property Format() As DateTimePickerFormat
        Get
            Return CType(MyBase.Format, DateTimePickerFormat)
        End Get
        Set(ByVal value As DateTimePickerFormat)
            MyBase.Format = CType(value, System.Windows.Forms.DateTimePickerFormat)
        End Set
    End Property

    Public Overrides Property Text() As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            Dim d As Date
            If Date.TryParse(value, d) Then Me.Value = d
        End Set
    End Property
End Class
