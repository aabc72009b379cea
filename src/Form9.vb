''' <summary>
''' The play-strategy chart for a split hand after a hit: the chart of Form4 on the split-hand
''' rows (SpPH6 ... SpPS21), with its own Option controls and rule lines.
''' </summary>
Public Class Form9
    Inherits Form4

    Protected Overrides ReadOnly Property FirstRow As Integer
        Get
            Return 860
        End Get
    End Property

    Public Sub New()
        MyBase.New()
        Name = "Form9"
        Text = "Split Hand After Hit"
        LabelTitle.Text = Text
    End Sub
End Class
