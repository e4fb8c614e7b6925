' A combo box that records the raw parameter of each key message it sees in a public field and
' swallows key-up messages before the base control handles them.
Imports System.ComponentModel.Design
Imports DrareRen.DataGridViewColumns
Imports System
Imports System.Windows.Forms
Imports System.Drawing.Design


Namespace DrareRen.DataGridViewColumns
    Public Class RSCombo
        Inherits ComboBox


        ''' <summary>
        ''' Holds the WParam of the latest key message, often its virtual-key code.
        ''' </summary>
        Public PreProcessKey As Int32 = 0


        'WM_KEYDOWN = &H100
        'WM_KEYUP = &H101
        'WM_CHAR = &H102
        Protected Overrides Function ProcessKeyMessage(ByRef m As System.Windows.Forms.Message) As Boolean
            ' The base method is not called, and the function returns the default False.
            PreProcessKey = m.WParam.ToInt32
        End Function

        Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
            ' 257 is &H101, the WM_KEYUP listed above, so key-up messages never reach
            ' MyBase.WndProc.
            If m.Msg = 257 Then
            Else
                MyBase.WndProc(m)
            End If
        End Sub
    End Class

End Namespace
