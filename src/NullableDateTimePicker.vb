Namespace ProjectMentor.Windows.Controls

    ''' <summary>
    ''' A DateTimePicker whose Value also takes Null (DBNull or Nothing), so it can be bound to a
    ''' date column that may be empty. An empty picker shows blank and its Value is DBNull; a date
    ''' the user picks fills it again and is written back through ValueChanged.
    ''' </summary>
    Public Class NullableDateTimePicker
        Inherits System.Windows.Forms.DateTimePicker

        Private isNull As Boolean
        Private myFormat As DateTimePickerFormat = DateTimePickerFormat.Long
        Private myCustomFormat As String

        Public Shadows Property Value() As Object
            Get
                If isNull Then Return DBNull.Value
                Return MyBase.Value
            End Get
            Set(ByVal value As Object)
                If value Is Nothing OrElse IsDBNull(value) Then
                    ' A blank custom format hides the date still held underneath.
                    isNull = True
                    MyBase.Format = DateTimePickerFormat.Custom
                    MyBase.CustomFormat = " "
                Else
                    ShowDate()
                    MyBase.Value = CDate(value)
                End If
            End Set
        End Property

        ' Format and CustomFormat are kept here while the picker is empty and shown again with a date.
        Public Shadows Property Format() As DateTimePickerFormat
            Get
                Return myFormat
            End Get
            Set(ByVal value As DateTimePickerFormat)
                myFormat = value
                If Not isNull Then MyBase.Format = value
            End Set
        End Property

        Public Shadows Property CustomFormat() As String
            Get
                Return myCustomFormat
            End Get
            Set(ByVal value As String)
                myCustomFormat = value
                If Not isNull Then MyBase.CustomFormat = value
            End Set
        End Property

        Private Sub ShowDate()
            isNull = False
            MyBase.Format = myFormat
            MyBase.CustomFormat = myCustomFormat
        End Sub

        Protected Overrides Sub OnValueChanged(ByVal eventargs As EventArgs)
            If isNull Then ShowDate()
            MyBase.OnValueChanged(eventargs)
        End Sub

        ''' <summary>
        ''' Picking the date already held underneath an empty picker raises no ValueChanged, so the
        ''' calendar closing fills it.
        ''' </summary>
        Protected Overrides Sub OnCloseUp(ByVal eventargs As EventArgs)
            If isNull Then OnValueChanged(eventargs)
            MyBase.OnCloseUp(eventargs)
        End Sub
    End Class

End Namespace
