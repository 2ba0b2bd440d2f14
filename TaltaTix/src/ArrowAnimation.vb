Imports System.Windows.Forms

Public Class ArrowAnimation 

    Inherits Crainiate.ERM4.Animation

    Sub New()
        MyBase.New()
        ' Eight frames at one per second play for about eight seconds.
        Me.FramesPerSecond = 1
        Me.TotalFrames = 8
    End Sub

    Protected Overrides Sub OnAnimateElement(ByVal e As Crainiate.ERM4.Element)

        MyBase.OnAnimateElement(e)
        ' e must be a Shape, because any other element fails this cast.
        Dim Arrow As Crainiate.ERM4.Shape = e

        If Me.CurrentFrame = 1 Then            'Initialise the arrow
            Arrow.Visible = False
            Arrow.Rotation = 315
        End If

        If Me.CurrentFrame > 2 Then            'The arrow is visible from frame 3 onwards
            Arrow.Visible = True

            'Move the arrow around a circle. The rotation angle is based on the current frame

            Dim rotation As Single = Me.CurrentFrame * 60 - 180
            Dim Matrix As New System.Drawing.Drawing2D.Matrix()
            Matrix.RotateAt(rotation, New PointF(120, 120))
            Arrow.Center = New PointF(180 + Matrix.OffsetX, 150 + Matrix.OffsetY)
        End If

        If Me.CurrentFrame > 3 Then           'Rotate the arrow from frame 4 onwards
            Arrow.Rotate(60)
        End If

        ' Frames 1 and 8 keep the current colour.
        If Me.CurrentFrame = 2 Then            'Change the border colour per frame
            Arrow.BorderColor = Color.Brown
        ElseIf Me.CurrentFrame = 3 Then
            Arrow.BorderColor = Color.Red
        ElseIf Me.CurrentFrame = 4 Then
            Arrow.BorderColor = Color.Purple
        ElseIf Me.CurrentFrame = 5 Then
            Arrow.BorderColor = Color.Blue
        ElseIf Me.CurrentFrame = 6 Then
            Arrow.BorderColor = Color.GreenYellow
        ElseIf Me.CurrentFrame = 7 Then
            Arrow.BorderColor = Color.Orange
        End If

    End Sub


End Class
