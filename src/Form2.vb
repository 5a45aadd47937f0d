''' <summary>
''' Version window that sets its title and places one auto-sized label showing the product name
''' followed by the application's assembly version.
''' </summary>
Public Class Form2
    Inherits System.Windows.Forms.Form

    Friend lblVersion As New System.Windows.Forms.Label

    Public Sub New()
        'バージョン情報を表示する'
        Me.Text = "バージョン情報"
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Location = New System.Drawing.Point(20, 20)
        Me.lblVersion.Text = "CALSCAD製図基準v2.0 " & My.Application.Info.Version.ToString()
        Me.Controls.Add(Me.lblVersion)
    End Sub

End Class
