' A ProgressBar that adds the PBS_VERTICAL window style at creation, so it fills bottom to top.
Imports System.Windows.Forms

Public Class vertical_progress_bar
    Inherits ProgressBar

    Public Sub New()
        MyBase.New()
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As CreateParams

        Get

            Const PBS_VERTICAL As Int32 = &H4
            Dim cp As CreateParams = MyBase.CreateParams
            ' OR keeps every base style intact.
            cp.Style = cp.Style Or PBS_VERTICAL
            Return cp

        End Get

    End Property

End Class
