' 進捗表示画面
Public Class FrmFP
    Inherits Form

    ''' <summary>
    ''' Maximum is set before Value, but (1) must still not exceed (0), and neither may be negative,
    ''' or the ProgressBar setter throws.
    ''' </summary>
    Public mcntFPintPbar(1) As Integer      '(0)=全件数, (1)=処理件数
    Private prbFP As New ProgressBar With {.Dock = DockStyle.Bottom}
    Private lblFP As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}

    Public Sub New()
        Me.Text = "MT2541"
        Me.Controls.Add(Me.lblFP)
        Me.Controls.Add(Me.prbFP)
    End Sub

    ''' <summary>
    ''' Only kind 6 updates the bar and label; any other kind only pumps messages.
    ''' </summary>
    Public Sub cntsubFP_Disp(ByVal intKind As Integer)
        If intKind = 6 Then     'n件目/全m件
            Me.prbFP.Maximum = mcntFPintPbar(0)
            Me.prbFP.Value = mcntFPintPbar(1)
            Me.lblFP.Text = mcntFPintPbar(1) & "件目/全" & mcntFPintPbar(0) & "件"
        End If
        ' This lets the window repaint while the caller's loop keeps the UI thread busy.
        Application.DoEvents()
    End Sub

End Class
