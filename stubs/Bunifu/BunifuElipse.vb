' Stand-in for BunifuElipse of the Bunifu UI library, which no registry here serves: it gives its
' target control rounded corners of ElipseRadius (its Region), again whenever the control's size changes.
Namespace Global.Bunifu.Framework.UI

    Public Class BunifuElipse
        Inherits Component

        Private _elipseRadius As Integer
        Private _targetControl As Control

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ElipseRadius As Integer
            Get
                Return _elipseRadius
            End Get
            Set(value As Integer)
                _elipseRadius = value
                RoundCorners(Nothing, EventArgs.Empty)
            End Set
        End Property

        Public Property TargetControl As Control
            Get
                Return _targetControl
            End Get
            Set(value As Control)
                If _targetControl IsNot Nothing Then RemoveHandler _targetControl.SizeChanged, AddressOf RoundCorners
                _targetControl = value
                If _targetControl IsNot Nothing Then AddHandler _targetControl.SizeChanged, AddressOf RoundCorners
                RoundCorners(Nothing, EventArgs.Empty)
            End Set
        End Property

        Private Sub RoundCorners(sender As Object, e As EventArgs)
            If _targetControl Is Nothing Then Return
            Dim diameter As Integer = _elipseRadius * 2
            Dim width As Integer = _targetControl.Width
            Dim height As Integer = _targetControl.Height
            Using path As New GraphicsPath()
                path.AddArc(0, 0, diameter, diameter, 180, 90)
                path.AddArc(width - diameter, 0, diameter, diameter, 270, 90)
                path.AddArc(width - diameter, height - diameter, diameter, diameter, 0, 90)
                path.AddArc(0, height - diameter, diameter, diameter, 90, 90)
                path.CloseFigure()
                _targetControl.Region = New Region(path)
            End Using
        End Sub
    End Class
End Namespace
