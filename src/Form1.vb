<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each levelN group holds Integer fields named after digit places plus Boolean flags. A
    ''' class-level Dim makes every one of them Private to Form1, and a flag with no initializer
    ''' starts False.
    ''' </summary>
    Dim level7_tens As Integer = 1000
    Dim level7_ones As Integer = 6
    Dim level7_tens_switch As Boolean
    Dim level7_ones_switch As Boolean

    ''' <summary>
    ''' level8_tens has no initializer, so it starts at 0.
    ''' </summary>
    Dim level8_thousands As Integer = 1002
    Dim level8_tens As Integer
    Dim level8_ones As Integer = 1007
    Dim level8_ones_switch As Boolean

    Dim level9_thousands As Integer = 1002
    Dim level9_tens As Integer = 1000
    Dim level9_ones As Integer = 8
    Dim level9_tens_switch As Boolean
    Dim level9_ones_loop As Boolean

    Dim level10_hundreds As Integer = 1000
    Dim level10_tens As Integer = 1000
    Dim level10_ones As Integer = 9
    Dim level10_ones_switch As Boolean
    Dim level10_tens_loops As Boolean
    Dim level10_ones_loops As Boolean

    ''' <summary>
    ''' level11_ones_switch starts True, while level11_thousands_loops starts False.
    ''' </summary>
    Dim level11_thousands As Integer = 1002
    Dim level11_hundreds As Integer = 1000
    Dim level11_tens As Integer = 1
    Dim level11_ones As Integer = 1000
    Dim level11_ones_switch As Boolean = True
    Dim level11_thousands_loops As Boolean

    ''' <summary>
    ''' Both level12 switch flags start True, and level12_hundreds_loop starts False.
    ''' </summary>
    Dim level12_hundreds As Integer = 1000
    Dim level12_tens As Integer = 1001
    Dim level12_ones As Integer = 1001
    Dim level12_tens_switch As Boolean = True
    Dim level12_ones_switch As Boolean = True
    Dim level12_hundreds_loop As Boolean

    Dim level13_thousands As Integer = 2
    Dim level13_hundreds As Integer = 10
    Dim level13_tens As Integer = 1
    Dim level13_ones As Integer = 2
    Dim level13_hundreds_switch As Boolean = True
    Dim level13_thousands_loop As Boolean

    ''' <summary>
    ''' level14 has one flag, level14_tens_ones_swap, and its two places start at 1 and 3.
    ''' </summary>
    Dim level14_tens As Integer = 1
    Dim level14_ones As Integer = 3
    Dim level14_tens_ones_swap As Boolean

    ''' <summary>
    ''' level15_hundreds, level16_hundreds, level17_hundreds and level19_hundreds have no
    ''' initializer, so each starts at 0.
    ''' </summary>
    Dim level15_thousands As Integer = 1002
    Dim level15_hundreds As Integer
    Dim level15_tens As Integer = 1001
    Dim level15_ones As Integer = 4
    Dim level15_thou_tens_swap As Boolean
    Dim level15_hund_ones_swap As Boolean

    Dim level16_thousands As Integer = 2
    Dim level16_hundreds As Integer
    Dim level16_tens As Integer = 1001
    Dim level16_ones As Integer = 5
    Dim level16_tens_loop As Boolean
    Dim level16_hund_ones_swap As Boolean

    Dim level17_thousands As Integer = 2
    Dim level17_hundreds As Integer
    Dim level17_tens As Integer = 1001
    Dim level17_ones As Integer = 1006
    Dim level17_thou_hund_swap As Boolean
    Dim level17_tens_ones_swap As Boolean

    ''' <summary>
    ''' level18 has a single flag, level18_tens_switch, which starts False.
    ''' </summary>
    Dim level18_tens As Integer = 1
    Dim level18_ones As Integer = 7
    Dim level18_tens_switch As Boolean

    ''' <summary>
    ''' level19 declares no Boolean flag.
    ''' </summary>
    Dim level19_hundreds As Integer
    Dim level19_tens As Integer = 1001
    Dim level19_ones As Integer = 8

    ''' <summary>
    ''' level20 declares only place values and no flag. Its level20_thousands starts at 1002, like
    ''' the thousands field of levels 8, 9, 11 and 15.
    ''' </summary>
    Dim level20_thousands As Integer = 1002
    Dim level20_hundreds As Integer = 1000
    Dim level20_tens As Integer = 1
    Dim level20_ones As Integer = 9

    ''' <summary>
    ''' end_ticks starts at 0 and counts the ticks of timEnd.
    ''' </summary>
    Dim end_ticks As Integer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
