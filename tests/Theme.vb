Imports System.IO
Imports ULand

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the program as its user does, in run/, where c:\U-Land\Ressources\ leads to the shipped
''' resource folder.
''' </summary>
Module Theme

    Function Forms() As ULand.My.MyProject.MyForms
        Return ULand.My.MyProject.Forms
    End Function

    ''' <summary>
    ''' Form1 lists the saved themes; its Ok shows the main window with the chosen one.
    ''' </summary>
    Function Ouvrir(ByVal nom As String) As Aff
        Directory.SetCurrentDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "run"))
        Forms.Form1.Show()
        Forms.Form1.Combo1.SelectedItem = nom
        Forms.Form1.Button1.PerformClick()
        Return Forms.Aff
    End Function

    ''' <summary>
    ''' A position as recap writes it ("22can07"), in degrees from 0 Aries.
    ''' </summary>
    Function Degres(ByVal recap As String) As Double
        Return (Array.IndexOf(Module1.sign, Mid(recap, 3, 3)) - 1) * 30 + Val(Left(recap, 2)) + Val(Mid(recap, 6, 2)) / 60
    End Function

    ''' <summary>
    ''' Types a text into a box a character at a time.
    ''' </summary>
    Sub Taper(ByVal box As System.Windows.Forms.TextBox, ByVal texte As String)
        box.Text = ""
        For Each c As Char In texte
            box.Text &= c
        Next
    End Sub

End Module
