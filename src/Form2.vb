''' <summary>
''' Windows Forms window showing fixed text: the constructor builds the controls, then the Load
''' handler fills Label1.
''' </summary>
Public Class Form2
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Load fires after InitializeComponent has created Label1, so the label exists here.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Entries are joined by vbCrLf and dashed rules, one block per item.
        Label1.Text = "Written by Jon Sample, aka Player7 on EE." & vbCrLf & "----------" & vbCrLf & "Use it on your own risk." & vbCrLf & "----------" & vbCrLf & "Source code available, email me: editor.author@mail.example ." & vbCrLf & "----------" & vbCrLf & "To enhance the editor I will need spell and affect codes if someone can provide them it would be nice." & vbCrLf & "----------" & vbCrLf & "Released on Nov 14 2003." & vbCrLf & "----------" & vbCrLf & "Coding time:45 minutes." & vbCrLf & "----------"
    End Sub
End Class
