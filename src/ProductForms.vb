''' <summary>
''' Each product's own form: its name and its download link, opened by its button on Form1.
''' </summary>
Public Class Form2
    Inherits ProductForm

    ''' <summary>
    ''' The parameterless constructor is what lets a default instance such as App.Forms.Form2 be
    ''' created on first use; it only fixes the title and the link, and ProductForm does the rest.
    ''' </summary>
    Public Sub New()
        ' Form1Tests compares this title character for character, full-width exclamation mark
        ' included, so editing it means editing that test too.
        MyBase.New("Avast！", "https://www.avast.com/download")
    End Sub
End Class

''' <summary>
''' Each subclass here only supplies its two strings; the buttons, the handing of the link to
''' explorer.exe and the return to Form1 all come from ProductForm, so a change there reaches every
''' one of them.
''' </summary>
Public Class Form3
    Inherits ProductForm

    Public Sub New()
        MyBase.New("ESET NOD32", "https://www.eset.com/int/download/")
    End Sub
End Class

Public Class Form4
    Inherits ProductForm

    Public Sub New()
        MyBase.New("诺顿", "https://www.norton.com/downloads")
    End Sub
End Class

Public Class Form5
    Inherits ProductForm

    Public Sub New()
        ' Form1Tests clicks Form1's Button4, closes this form, and checks that Form1 is shown
        ' again.
        MyBase.New("小红伞", "https://www.avira.com/download")
    End Sub
End Class

Public Class Form6
    Inherits ProductForm

    Public Sub New()
        MyBase.New("卡巴斯基", "https://www.kaspersky.com/downloads")
    End Sub
End Class

Public Class Form8
    Inherits ProductForm

    Public Sub New()
        MyBase.New("比特梵德", "https://www.bitdefender.com/downloads/")
    End Sub
End Class

Public Class Form9
    Inherits ProductForm

    Public Sub New()
        MyBase.New("MSE", "https://www.microsoft.com/download/details.aspx?id=5201")
    End Sub
End Class

Public Class Form10
    Inherits ProductForm

    Public Sub New()
        MyBase.New("费尔", "http://www.filseclab.com/")
    End Sub
End Class

Public Class Form11
    Inherits ProductForm

    Public Sub New()
        MyBase.New("360", "http://sd.360.cn/")
    End Sub
End Class

Public Class Form12
    Inherits ProductForm

    Public Sub New()
        MyBase.New("微点", "http://www.micropoint.com.cn/")
    End Sub
End Class

Public Class Form14
    Inherits ProductForm

    Public Sub New()
        MyBase.New("金山毒霸", "http://www.duba.net/")
    End Sub
End Class

Public Class Form15
    Inherits ProductForm

    Public Sub New()
        MyBase.New("趋势科技", "https://www.trendmicro.com/download/")
    End Sub
End Class

Public Class Form19
    Inherits ProductForm

    Public Sub New()
        MyBase.New("江民", "http://www.jiangmin.com/")
    End Sub
End Class

Public Class Form20
    Inherits ProductForm

    Public Sub New()
        MyBase.New("百度杀毒", "http://sd.baidu.com/")
    End Sub
End Class

Public Class Form21
    Inherits ProductForm

    Public Sub New()
        MyBase.New("BullGuard", "https://www.bullguard.com/")
    End Sub
End Class

Public Class Form22
    Inherits ProductForm

    Public Sub New()
        MyBase.New("G Data", "https://www.gdatasoftware.com/download")
    End Sub
End Class

''' <summary>
''' Form7 and Form13 are named only in Form1's handlers that no control raises.
''' </summary>
Public Class Form7
    Inherits System.Windows.Forms.Form
End Class

''' <summary>
''' Like Form7, it derives from Form rather than ProductForm, so it gets no title, link or buttons,
''' and closing it does not show Form1.
''' </summary>
Public Class Form13
    Inherits System.Windows.Forms.Form
End Class
