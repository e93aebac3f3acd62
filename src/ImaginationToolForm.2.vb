Partial Public Class ImaginationToolForm
    Inherits Form

    ''' <summary>
    ''' Created once with the form and kept as fields, so every drawing reuses these same blue and
    ''' black pens.
    ''' </summary>
    Dim myPen As New Pen(Color.Blue)
    Dim myPen2 As New Pen(Color.Black)

    Public Sub New()

        ' This call is required by the windows form designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            myPen.Dispose()
            myPen2.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
