' A Windows Forms window whose eight buttons each pass a fixed coil number and value to
' Quicker.UserShare.UserSetCoil, and Main opens it. Buttons come in pairs by coil, 1 through 4:
' the odd-numbered button sends 1 and the even-numbered one sends 0.
Imports System.Windows.Forms

Partial Public Class Demo1
    Inherits System.Windows.Forms.Form

	Public Sub New()
	    MyBase.New()

	    '這個呼叫為 Windows Form 設計工具所需的。
	    InitializeComponent()

	    '在 InitializeComponent() 呼叫之後，加入任何初始設定
	End Sub

	''' <summary>
	''' Application.Run blocks until the window closes, so the program ends when the form is closed.
	''' </summary>
	Public Shared Sub Main()
		Application.Run(New Demo1)
    End Sub

    ''' <summary>
    ''' Button1 and Button2 both target coil 1, with values 1 and 0.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Quicker.UserShare.UserSetCoil(1, 1)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Quicker.UserShare.UserSetCoil(1, 0)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Quicker.UserShare.UserSetCoil(2, 1)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Quicker.UserShare.UserSetCoil(2, 0)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Quicker.UserShare.UserSetCoil(3, 1)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Quicker.UserShare.UserSetCoil(3, 0)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Quicker.UserShare.UserSetCoil(4, 1)
    End Sub

    ''' <summary>
    ''' Button8 sends 0 to coil 4, the counterpart of Button7.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Quicker.UserShare.UserSetCoil(4, 0)
    End Sub

End Class
