<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResultsForm
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TitleLabel As Label 'Title_n
    Friend WithEvents LogoPictureBox As PictureBox 'PictureBox1
    Friend WithEvents ActionButton As Button 'Button1
    Friend WithEvents DetailsGroupBox As GroupBox 'GroupBox12
    Friend WithEvents MainPanel As Panel 'Panel0
    Friend WithEvents ThirdTotalLabel As Label 'Total2
    Friend WithEvents PointCaptionLabel As Label 'Label6
    Friend WithEvents R2ValueLabel As Label 'R2_txt
    Friend WithEvents FirstTotalLabel As Label 'Total0
    Friend WithEvents R8CaptionLabel As Label 'Label8
    Friend WithEvents PointValueLabel As Label 'Point_txt
    Friend WithEvents SecondTotalLabel As Label 'Total1
    Friend WithEvents R12CaptionLabel As Label 'Label12
    Friend WithEvents ErrorValueLabel As Label 'Err_txt
    Friend WithEvents ChartGroupBox As GroupBox 'GroupBox7
    Friend WithEvents ResultsListBox As ListBox 'ListBox2
    Friend WithEvents SecondChart As DataVisualization.Charting.Chart 'Chart2
    Friend WithEvents CaptionLabel4 As Label 'Label4
    Friend WithEvents StatusLabel As Label 'TT
    Friend WithEvents FirstChart As DataVisualization.Charting.Chart 'Chart0
    Friend WithEvents DataGridView As DataGridView 'DataGridView1
    Friend WithEvents ValueColumn As DataGridViewTextBoxColumn 'DataGridViewTextBoxColumn5
    Friend WithEvents TotalColumn As DataGridViewTextBoxColumn 'DataGridViewTextBoxColumn6
End Class
