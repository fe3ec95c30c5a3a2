' Stand-in for the RichTextBox ActiveX control (RICHTX32.OCX) and the wrapper that aximp makes for
' it: there is no COM here. A Windows Forms RichTextBox with only what the designer calls. The real
' control restores its contents from OcxState, but Mono's AxHost.State keeps no data, so at
' EndInit this one takes its text from its form's resources under "<its Name>.Text".
Imports System.ComponentModel
Imports System.Resources
Imports System.Windows.Forms

Public Class AxRichTextBox
    Inherits RichTextBox
    Implements ISupportInitialize

    Public Property OcxState As AxHost.State

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
        Dim Owner As Form = FindForm()
        If Owner IsNot Nothing Then Text = New ResourceManager(Owner.GetType()).GetString(Name & ".Text")
    End Sub

End Class
