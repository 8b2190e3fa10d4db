''' <summary>
''' Result window that shows a start and end date, a start and end time and a count. Each property
''' reads or writes one control's text directly, so callers set the values before showing the form,
''' and OK closes it.
''' </summary>
Public Class Ergebnis

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Values stay plain strings with no parsing or validation, so callers must format dates, times
    ''' and the count before assigning them.
    ''' </summary>
    Public Property StartDate() As String
        Get
            Return sDat.Text
        End Get
        Set(ByVal Value As String)
            sDat.Text = Value
        End Set
    End Property

    Public Property EndDate() As String
        Get
            Return eDat.Text
        End Get
        Set(ByVal Value As String)
            eDat.Text = Value
        End Set
    End Property

    Public Property StartTime() As String
        Get
            Return sTime.Text
        End Get
        Set(ByVal Value As String)
            sTime.Text = Value
        End Set
    End Property

    Public Property EndTime() As String
        Get
            Return eTime.Text
        End Get
        Set(ByVal Value As String)
            eTime.Text = Value
        End Set
    End Property

    Public Property count() As String
        Get
            Return Anzahl.Text
        End Get
        Set(ByVal Value As String)
            Anzahl.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Closing is the only action here; nothing is saved or returned.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click
        Me.Close()
    End Sub
End Class
