Imports System.Windows.Forms
Imports Xunit

''' <summary>The Info and Upgrade buttons of the main window, with their windows answered.</summary>
Public Class WindowTests
    Implements IDisposable

    Private ReadOnly Form As New frmVectorMath()

    Public Sub New()
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    <Fact>
    Public Sub InfoOpensBothTabsWithText()
        Form.cmdInfo.PerformClick()
        Dim Info As frmVectInfo = frmVectInfo.DefInstance
        Try
            Assert.True(Info.Visible)
            Assert.Equal("Information and Instructions", Info.Text)
            Assert.Contains("A×B", Info.RichTextBox2.Text)
            Assert.Contains("Upgrade", Info.RichTextBox1.Text)
        Finally
            Info.Close()
        End Try
    End Sub

End Class
