''' <summary>
''' A three-step WinForms launcher menu that shows or hides groups of image buttons to move between
''' a language screen, a product screen and a function screen, and swaps every button's image on
''' hover. The language buttons store a language code in LanStat, which later handlers read to pick
''' each message and button image. The product buttons store the chosen product in Prod, which the
''' manual button reads. CurrentPage records which screen is showing, so BackButton knows which
''' screen to return to. The function buttons start external programs, open folders or open manuals
''' through Process.Start with paths relative to the working directory.
''' </summary>
Public Class Ralnerel
    ''' <summary>
    ''' LanStat is "enUS", "zhTW" or "zhCN" once a language button is clicked; any other value,
    ''' including Nothing before the first choice, matches no branch in the handlers, so they leave
    ''' images unchanged and launch nothing. Prod is set only by the product buttons.
    ''' </summary>
    Public LanStat, Prod As String
    ''' <summary>
    ''' 1 means the product screen is showing and 2 means the function screen; it is not changed
    ''' when returning to the language screen, where BackButton is hidden.
    ''' </summary>
    Public CurrentPage As Integer

    ''' <summary>
    ''' Goes back one screen: from the product screen to the language screen, or from the function
    ''' screen to the product screen in the current language.
    ''' </summary>
    Private Sub BackButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackButton.Click
        If CurrentPage = 1 Then
            Message1.Image = My.Resources.Mes1

            Language1.Show()
            Language2.Show()
            Language3.Show()
            Product1.Hide()
            Product2.Hide()
            BackButton.Hide()
        End If

        ' This check must stay after the page-1 check. It sets CurrentPage to 1, so if it ran
        ' first, one click on the function screen would also pass the page-1 test and jump
        ' straight back to the language screen.
        If CurrentPage = 2 Then
            CurrentPage = 1
            ' The product-screen message depends on the language chosen earlier; Mes1, set above
            ' for the language screen, has no language variants.
            If LanStat = "enUS" Then
                Message1.Image = My.Resources.Mes2
            ElseIf LanStat = "zhTW" Then
                Message1.Image = My.Resources.Mes2_zhtw
            ElseIf LanStat = "zhCN" Then
                Message1.Image = My.Resources.Mes2_zhcn
            End If

            Product1.Show()
            Product2.Show()
            Fun1.Hide()
            Fun2.Hide()
            Fun3.Hide()
            Fun4.Hide()
            Fun5.Hide()
        End If
    End Sub

    ''' <summary>
    ''' The hover image is restored on MouseLeave; the same pair of handlers is repeated for every
    ''' button.
    ''' </summary>
    Private Sub BackButton_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BackButton.MouseEnter
        BackButton.Image = My.Resources.back2
    End Sub

    Private Sub BackButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BackButton.MouseLeave
        BackButton.Image = My.Resources.back
    End Sub

    ''' <summary>
    ''' Picks Traditional Chinese and opens the product screen. The product images are reset to
    ''' their normal versions, whatever image they were left showing, and BackButton is shown,
    ''' because the language screen has nothing to go back to.
    ''' </summary>
    Private Sub Language2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Language2.Click
        LanStat = "zhTW"
        CurrentPage = 1
        Message1.Image = My.Resources.Mes2_zhtw
        Product1.Image = My.Resources.Prod1
        Product2.Image = My.Resources.Prod2

        Product1.Show()
        Product2.Show()
        Language1.Hide()
        Language2.Hide()
        Language3.Hide()
        BackButton.Show()
    End Sub

    Private Sub Language2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Language2.MouseEnter
        Language2.Image = My.Resources.Trad_Chinese_hover
    End Sub

    Private Sub Language2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Language2.MouseLeave
        Language2.Image = My.Resources.Trad_Chinese
    End Sub

    ''' <summary>
    ''' Same steps as Language2_Click with the English code and message; only the code and the
    ''' message image differ between the three language handlers.
    ''' </summary>
    Private Sub Language1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Language1.Click
        LanStat = "enUS"
        CurrentPage = 1
        Message1.Image = My.Resources.Mes2
        Product1.Image = My.Resources.Prod1
        Product2.Image = My.Resources.Prod2

        Product1.Show()
        Product2.Show()
        Language1.Hide()
        Language2.Hide()
        Language3.Hide()
        BackButton.Show()
    End Sub

    Private Sub Language1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Language1.MouseEnter
        Language1.Image = My.Resources.English_hover
    End Sub

    Private Sub Language1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Language1.MouseLeave
        Language1.Image = My.Resources.English
    End Sub

    ''' <summary>
    ''' Simplified Chinese variant of the same language-selection steps.
    ''' </summary>
    Private Sub Language3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Language3.Click
        LanStat = "zhCN"
        CurrentPage = 1
        Message1.Image = My.Resources.Mes2_zhcn
        Product1.Image = My.Resources.Prod1
        Product2.Image = My.Resources.Prod2

        Product1.Show()
        Product2.Show()
        Language1.Hide()
        Language2.Hide()
        Language3.Hide()
        BackButton.Show()
    End Sub

    Private Sub Language3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Language3.MouseEnter
        Language3.Image = My.Resources.Simp_Chinese_hover
    End Sub

    Private Sub Language3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Language3.MouseLeave
        Language3.Image = My.Resources.Simp_Chinese
    End Sub

    Private Sub Fun1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fun1.Click
        ' The path is relative, so it resolves against the process's working directory, not
        ' necessarily the folder holding this program.
        System.Diagnostics.Process.Start(".\Windows\IS_AP_STA_RT2870_D-1.4.1.0_VA-2.3.1.0_RU-2.2.2.0_VA-2.2.7.0_AU_2.1.2.0_VA-2.1.2.0_031309_1.0.8.0_Free.exe")
    End Sub

    ''' <summary>
    ''' The hover image has to match the language set on the function screen; otherwise MouseLeave
    ''' would restore a picture in a different language.
    ''' </summary>
    Private Sub Fun1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fun1.MouseEnter
        If LanStat = "enUS" Then
            Fun1.Image = My.Resources.Func1_hover
        ElseIf LanStat = "zhTW" Then
            Fun1.Image = My.Resources.Func1_zhtw_hover
        ElseIf LanStat = "zhCN" Then
            Fun1.Image = My.Resources.Func1_zhcn_hover
        End If
    End Sub

    ''' <summary>
    ''' Restores the non-hover image for the current language, the same image Product1_Click or
    ''' Product2_Click set when the function screen opened.
    ''' </summary>
    Private Sub Fun1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fun1.MouseLeave
        If LanStat = "enUS" Then
            Fun1.Image = My.Resources.Func1
        ElseIf LanStat = "zhTW" Then
            Fun1.Image = My.Resources.Func1_zhtw
        ElseIf LanStat = "zhCN" Then
            Fun1.Image = My.Resources.Func1_zhcn
        End If
    End Sub

    Private Sub Fun2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fun2.Click
        ' Process.Start is given a folder rather than a file, so the shell opens that folder in a
        ' window.
        System.Diagnostics.Process.Start(".\Mac")
    End Sub

    Private Sub Fun2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fun2.MouseEnter
        If LanStat = "enUS" Then
            Fun2.Image = My.Resources.Func2_hover
        ElseIf LanStat = "zhTW" Then
            Fun2.Image = My.Resources.Func2_zhtw_hover
        ElseIf LanStat = "zhCN" Then
            Fun2.Image = My.Resources.Func2_zhcn_hover
        End If
    End Sub

    Private Sub Fun2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fun2.MouseLeave
        If LanStat = "enUS" Then
            Fun2.Image = My.Resources.Func2
        ElseIf LanStat = "zhTW" Then
            Fun2.Image = My.Resources.Func2_zhtw
        ElseIf LanStat = "zhCN" Then
            Fun2.Image = My.Resources.Func2_zhcn
        End If
    End Sub

    Private Sub Fun3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fun3.Click
        System.Diagnostics.Process.Start(".\Linux")
    End Sub

    Private Sub Fun3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fun3.MouseEnter
        If LanStat = "enUS" Then
            Fun3.Image = My.Resources.Func3_hover
        ElseIf LanStat = "zhTW" Then
            Fun3.Image = My.Resources.Func3_zhtw_hover
        ElseIf LanStat = "zhCN" Then
            Fun3.Image = My.Resources.Func3_zhcn_hover
        End If
    End Sub

    Private Sub Fun3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fun3.MouseLeave
        If LanStat = "enUS" Then
            Fun3.Image = My.Resources.Func3
        ElseIf LanStat = "zhTW" Then
            Fun3.Image = My.Resources.Func3_zhtw
        ElseIf LanStat = "zhCN" Then
            Fun3.Image = My.Resources.Func3_zhcn
        End If
    End Sub

    Private Sub Fun4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fun4.Click
        Try
            ' Prod is a String holding "1" or "2". The comparison with a number converts it back,
            ' so "1" = 1 is true and selects the first product's manual.
            If Prod = 1 Then
                ' Opening a PDF relies on a file association. Fun5 offers a reader installer for
                ' systems without one; there, Process.Start throws and the message is shown instead.
                System.Diagnostics.Process.Start(".\Manual\Manual_NR25UA.pdf")
            ElseIf Prod = 2 Then
                System.Diagnostics.Process.Start(".\Manual\Manual_JR24UA.pdf")
            End If
        Catch ex As System.ComponentModel.Win32Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub Fun4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fun4.MouseEnter
        If LanStat = "enUS" Then
            Fun4.Image = My.Resources.Func4_hover
        ElseIf LanStat = "zhTW" Then
            Fun4.Image = My.Resources.Func4_zhtw_hover
        ElseIf LanStat = "zhCN" Then
            Fun4.Image = My.Resources.Func4_zhcn_hover
        End If
    End Sub

    Private Sub Fun4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fun4.MouseLeave
        If LanStat = "enUS" Then
            Fun4.Image = My.Resources.Func4
        ElseIf LanStat = "zhTW" Then
            Fun4.Image = My.Resources.Func4_zhtw
        ElseIf LanStat = "zhCN" Then
            Fun4.Image = My.Resources.Func4_zhcn
        End If
    End Sub

    Private Sub Fun5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fun5.Click
        ' The reader installer is chosen by interface language, so "zhCN" launches the zh_CN
        ' package.
        If LanStat = "enUS" Then
            System.Diagnostics.Process.Start(".\Adobe\AdbeRdr910_en_US_Std.exe")
        ElseIf LanStat = "zhTW" Then
            System.Diagnostics.Process.Start(".\Adobe\AdbeRdr910_zh_TW.exe")
        ElseIf LanStat = "zhCN" Then
            System.Diagnostics.Process.Start(".\Adobe\AdbeRdr910_zh_CN.exe")
        End If
    End Sub

    Private Sub Fun5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fun5.MouseEnter
        If LanStat = "enUS" Then
            Fun5.Image = My.Resources.Func5_hover
        ElseIf LanStat = "zhTW" Then
            Fun5.Image = My.Resources.Func5_zhtw_hover
        ElseIf LanStat = "zhCN" Then
            Fun5.Image = My.Resources.Func5_zhcn_hover
        End If
    End Sub

    Private Sub Fun5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fun5.MouseLeave
        If LanStat = "enUS" Then
            Fun5.Image = My.Resources.Func5
        ElseIf LanStat = "zhTW" Then
            Fun5.Image = My.Resources.Func5_zhtw
        ElseIf LanStat = "zhCN" Then
            Fun5.Image = My.Resources.Func5_zhcn
        End If
    End Sub

    ''' <summary>
    ''' Opens the function screen for the first product. Prod and CurrentPage are set first, so Fun4
    ''' and BackButton see the new state.
    ''' </summary>
    Private Sub Product1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Product1.Click
        CurrentPage = 2
        ' Integer 1 is stored in the String field as "1" by implicit conversion.
        Prod = 1
        Product1.Hide()
        Product2.Hide()

        ' All five function images are reassigned on every visit, not just the first. Otherwise,
        ' returning to the language screen and choosing another language would leave them in the
        ' old language. Each language branch also shows the buttons, so an unknown LanStat leaves
        ' the function screen empty.
        If LanStat = "enUS" Then
            Message1.Image = My.Resources.Mes3
            Fun1.Image = My.Resources.Func1
            Fun2.Image = My.Resources.Func2
            Fun3.Image = My.Resources.Func3
            Fun4.Image = My.Resources.Func4
            Fun5.Image = My.Resources.Func5
            Fun1.Show()
            Fun2.Show()
            Fun3.Show()
            Fun4.Show()
            Fun5.Show()
        ElseIf LanStat = "zhTW" Then
            Message1.Image = My.Resources.Mes3_zhtw
            Fun1.Image = My.Resources.Func1_zhtw
            Fun2.Image = My.Resources.Func2_zhtw
            Fun3.Image = My.Resources.Func3_zhtw
            Fun4.Image = My.Resources.Func4_zhtw
            Fun5.Image = My.Resources.Func5_zhtw
            Fun1.Show()
            Fun2.Show()
            Fun3.Show()
            Fun4.Show()
            Fun5.Show()
        ElseIf LanStat = "zhCN" Then
            Message1.Image = My.Resources.Mes3_zhcn
            Fun1.Image = My.Resources.Func1_zhcn
            Fun2.Image = My.Resources.Func2_zhcn
            Fun3.Image = My.Resources.Func3_zhcn
            Fun4.Image = My.Resources.Func4_zhcn
            Fun5.Image = My.Resources.Func5_zhcn
            Fun1.Show()
            Fun2.Show()
            Fun3.Show()
            Fun4.Show()
            Fun5.Show()
        End If
    End Sub

    ''' <summary>
    ''' Identical to Product1_Click except that it stores Prod = 2, which makes Fun4 open the second
    ''' product's manual.
    ''' </summary>
    Private Sub Product2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Product2.Click
        CurrentPage = 2
        Prod = 2
        Product1.Hide()
        Product2.Hide()

        If LanStat = "enUS" Then
            Message1.Image = My.Resources.Mes3
            Fun1.Image = My.Resources.Func1
            Fun2.Image = My.Resources.Func2
            Fun3.Image = My.Resources.Func3
            Fun4.Image = My.Resources.Func4
            Fun5.Image = My.Resources.Func5
            Fun1.Show()
            Fun2.Show()
            Fun3.Show()
            Fun4.Show()
            Fun5.Show()
        ElseIf LanStat = "zhTW" Then
            Message1.Image = My.Resources.Mes3_zhtw
            Fun1.Image = My.Resources.Func1_zhtw
            Fun2.Image = My.Resources.Func2_zhtw
            Fun3.Image = My.Resources.Func3_zhtw
            Fun4.Image = My.Resources.Func4_zhtw
            Fun5.Image = My.Resources.Func5_zhtw
            Fun1.Show()
            Fun2.Show()
            Fun3.Show()
            Fun4.Show()
            Fun5.Show()
        ElseIf LanStat = "zhCN" Then
            Message1.Image = My.Resources.Mes3_zhcn
            Fun1.Image = My.Resources.Func1_zhcn
            Fun2.Image = My.Resources.Func2_zhcn
            Fun3.Image = My.Resources.Func3_zhcn
            Fun4.Image = My.Resources.Func4_zhcn
            Fun5.Image = My.Resources.Func5_zhcn
            Fun1.Show()
            Fun2.Show()
            Fun3.Show()
            Fun4.Show()
            Fun5.Show()
        End If
    End Sub

    ''' <summary>
    ''' Product images have no language variants, so these hover handlers do not read LanStat.
    ''' </summary>
    Private Sub Product1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Product1.MouseEnter
        Product1.Image = My.Resources.Prod1_hover
    End Sub

    Private Sub Product1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Product1.MouseLeave
        Product1.Image = My.Resources.Prod1
    End Sub

    Private Sub Product2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Product2.MouseEnter
        Product2.Image = My.Resources.Prod2_hover
    End Sub

    Private Sub Product2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Product2.MouseLeave
        Product2.Image = My.Resources.Prod2
    End Sub
End Class
