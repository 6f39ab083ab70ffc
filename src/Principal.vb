''' <summary>
''' Main form of the tool. The unit and floor lists are fixed items set in the designer, and both
''' handlers below compare against those exact texts. A renamed list item must be renamed in every
''' matching If as well, or its choice will silently do nothing.
''' </summary>
Public Class Principal

    ''' <summary>
    ''' Runs when the form loads and has an empty body, so the Andar label and every floor combo
    ''' keep the visibility set in the designer until the first unit change reaches
    ''' UNIDADES_SelectedIndexChanged.
    ''' </summary>
    Private Sub Principal_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Asks before closing the form. Any answer other than Yes leaves the form open.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' 36 is 4 (Yes and No buttons) plus 32 (question icon).
        If MsgBox("Deseja realmente sair ?", 36) = MsgBoxResult.Yes Then
            ' Reached only after Yes. This class has no FormClosing handler, so closing the window
            ' with its own close box skips this question. Only this button asks first.
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Installs the printer for the chosen unit and, where the unit has floors, the chosen floor.
    ''' Every branch runs the same three steps in order: ask for confirmation, show the
    ''' instructions, then open the share. With no unit chosen, UNIDADES.Text is empty and no branch
    ''' matches, so the click does nothing and shows no message. The same is true when a unit with
    ''' floors is chosen but its floor list has no selection.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' BARRA FUNDA has no floor list, so this branch reads no floor combo and the unit text
        ' alone picks the share. Under the default Option Compare Binary the test is
        ' case-sensitive, so a list item spelled in mixed case would not reach this branch.
        If UNIDADES.Text = "BARRA FUNDA" Then
            ' Answering No ends the click here. The instruction box and the share are both
            ' skipped, nothing on the form changes, and pressing Button1 again asks the same
            ' question.
            If MsgBox("Confirma instalação da impressora da unidade Barra Funda ?", 36) = MsgBoxResult.Yes Then
                ' Each vbNewLine & " " & vbNewLine pair puts a line holding one space between
                ' paragraphs, so the box shows five separate blocks ending with the thanks line.
                ' Its return value is dropped because OK is the only answer the box offers.
                MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                ' Shell returns the process id of cmd.exe, and that id is dropped. This handler
                ' therefore never learns whether the share was reached or the driver installed;
                ' Windows handles that outside this program.
                Shell("cmd.exe /c start \\10.1.1.1\vipbrf-printer", 2)
            End If
        End If

        ' The unit checks are separate Ifs rather than ElseIf. Because the unit texts are
        ' distinct, at most one branch runs per click.
        If UNIDADES.Text = "BERRINI" Then
            ' The confirmation names the unit so a wrong pick can be refused before anything is
            ' opened. 36 gives Yes and No with a question icon, and only Yes continues.
            If MsgBox("Confirma instalação da impressora da unidade Berrini ?", 36) = MsgBoxResult.Yes Then
                ' The instructions come before the share is opened on purpose. MsgBox is modal, so
                ' Shell is not reached until the user clicks OK, and the credential prompt from
                ' Windows appears only after the user has read what to enter. 64 is the
                ' information icon with a single OK button, so the user cannot back out at this
                ' point. This text is repeated word for word in every branch, so an edit must be
                ' made to all copies for users to see the same steps.
                MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                ' start passes the UNC path to the Windows shell, which connects to the printer
                ' share and installs it. cmd exits as soon as start returns because of /c. Shell
                ' does not wait for the process, so this handler returns while the install carries
                ' on outside this program. Window style 2 runs the console minimised with focus,
                ' which keeps the command prompt out of view.
                Shell("cmd.exe /c start \\10.1.1.1\vipbri-printer", 2)
            End If
        End If

        ' Paraiso has two floors, and each floor has its own share. The floor is read from
        ' ANDAR_PARAISO, which the unit change handler shows only for this unit.
        If UNIDADES.Text = "PARAISO" Then

            ' A floor combo keeps its selection while hidden. Only this unit's combo is read here,
            ' so a floor picked earlier under another unit has no effect.
            If ANDAR_PARAISO.Text = "7 ANDAR" Then
                ' The floor appears in the confirmation so the user can check it before its share
                ' is opened.
                If MsgBox("Confirma instalação da impressora da unidade Paraiso - 7 Andar ?", 36) = MsgBoxResult.Yes Then
                    ' The text is identical across branches and has no unit or floor inserted into
                    ' it. The only place the chosen floor appears to the user is the confirmation
                    ' just before.
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    ' Worked case: PARAISO with 7 ANDAR selected passes both tests, and after Yes
                    ' and OK the path here ends in vippro7a-printer. After Shell returns, every
                    ' later unit test in this handler is false, so the click ends.
                    Shell("cmd.exe /c start \\10.1.1.1\vippro7a-printer", 2)
                End If
            End If

            ' Same confirm, inform, open order as the 7 ANDAR branch, with its own share.
            If ANDAR_PARAISO.Text = "11 ANDAR" Then
                ' With PARAISO and 11 ANDAR, the 7 ANDAR test above was false, so this is the only
                ' question shown. It names floor 11 so the user can catch a wrong pick.
                If MsgBox("Confirma instalação da impressora da unidade Paraiso - 11 Andar ?", 36) = MsgBoxResult.Yes Then
                    ' The two Paraiso branches differ only in the question and the share path.
                    ' This box is the same for both floors.
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    ' Opens the share tied to the 11 ANDAR entry. Renaming that entry in the
                    ' designer means changing the text on the If above; this path does not depend
                    ' on the entry's wording.
                    Shell("cmd.exe /c start \\10.1.1.1\vippro-printer", 2)
                End If
            End If
        End If

        ' Paulista 1 has fourteen floor entries, and the share name carries the floor number. For
        ' example, "6 ANDAR" opens vipals6a-printer. Adding a floor needs both a list item in the
        ' designer and a branch here with exactly the same text.
        If UNIDADES.Text = "PAULISTA 1" Then

            ' The colour printer is the first-floor entry and opens the first-floor share. The
            ' comparison includes the spaces inside the parentheses, so this text must match the
            ' list item character for character.
            If ANDAR_P1.Text = "1 ANDAR ( COLORIDA )" Then
                ' Reached only when ANDAR_P1 shows the colour entry while PAULISTA 1 is the unit.
                ' The question says Colorida instead of a floor number, so the user confirms by
                ' printer kind.
                If MsgBox("Confirma instalação da impressora da unidade Paulista 1 - Colorida ?", 36) = MsgBoxResult.Yes Then
                    ' Nothing is remembered between clicks. Installing a second floor means
                    ' choosing it and going through both boxes again.
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    ' Traced: PAULISTA 1, then "1 ANDAR ( COLORIDA )", then Yes and OK arrives
                    ' here. No other ANDAR_P1 test below can also be true, because their texts all
                    ' differ from this one.
                    Shell("cmd.exe /c start \\10.1.1.1\vipals1a-printer", 2)
                End If
            End If

            ' From here on each Paulista 1 floor follows the same pattern: floor N in the list
            ' opens vipalsNa-printer.
            If ANDAR_P1.Text = "2 ANDAR" Then
                ' Worked case: PAULISTA 1 with 2 ANDAR. The colour test above was false, so this
                ' is the first and only question the user sees, and Yes leads on to
                ' vipals2a-printer.
                If MsgBox("Confirma instalação da impressora da unidade Paulista 1 - 2 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    ' Shell is called without a wait flag, so the next If in this block is tested
                    ' at once, and for 2 ANDAR it is false.
                    Shell("cmd.exe /c start \\10.1.1.1\vipals2a-printer", 2)
                End If
            End If

            ' Every floor test reads ANDAR_P1.Text afresh, but nothing between the tests changes
            ' it. Once one test matches, every later test in this block is false.
            If ANDAR_P1.Text = "3 ANDAR" Then
                ' The floor number sits in the question so that a slip in the floor list shows up
                ' before any share is opened.
                If MsgBox("Confirma instalação da impressora da unidade Paulista 1 - 3 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    ' If Shell cannot start cmd.exe it raises an exception, and this handler does
                    ' not catch it. Once cmd is running, anything that goes wrong with the share
                    ' happens outside this code.
                    Shell("cmd.exe /c start \\10.1.1.1\vipals3a-printer", 2)
                End If
            End If

            ' For 4 ANDAR the path below ends in vipals4a-printer. When a branch is edited, the
            ' digit in the list text, the question and the share path must all be changed
            ' together.
            If ANDAR_P1.Text = "4 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 1 - 4 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipals4a-printer", 2)
                End If
            End If

            ' The test is plain string equality with no trimming. A list item holding "5 ANDAR "
            ' with a trailing space would not match this literal.
            If ANDAR_P1.Text = "5 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 1 - 5 Andar ?", 36) = MsgBoxResult.Yes Then
                    ' This instruction box is the same for every floor. Floor 5 differs from floor
                    ' 4 only in the question above and the path below.
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipals5a-printer", 2)
                End If
            End If

            ' The order of these floor tests does not decide which one runs, because at most one
            ' literal can equal ANDAR_P1.Text at a time.
            If ANDAR_P1.Text = "6 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 1 - 6 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipals6a-printer", 2)
                End If
            End If

            ' Worked case: 7 ANDAR under PAULISTA 1 opens vipals7a-printer. The same text under
            ' PARAISO is read from a different combo and opens a different share.
            If ANDAR_P1.Text = "7 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 1 - 7 Andar ?", 36) = MsgBoxResult.Yes Then
                    ' MsgBox blocks the UI thread, so the form cannot be used while this box is
                    ' open. UNIDADES and ANDAR_P1 cannot change between the question and the Shell
                    ' call.
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipals7a-printer", 2)
                End If
            End If

            ' For 8 ANDAR the path ends in vipals8a-printer. The single-digit floors put the digit
            ' right after vipals and before a-printer.
            If ANDAR_P1.Text = "8 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 1 - 8 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipals8a-printer", 2)
                End If
            End If

            ' 9 ANDAR is the last single-digit entry. The floors after it carry two digits in the
            ' list text, the question and the path.
            If ANDAR_P1.Text = "9 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 1 - 9 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    ' The UNC path is placed in the command text without quotes. The share names
                    ' here contain no spaces, so cmd reads each one as a single argument to start.
                    Shell("cmd.exe /c start \\10.1.1.1\vipals9a-printer", 2)
                End If
            End If

            ' Two-digit floors keep the same form. 10 ANDAR opens vipals10a-printer, with both
            ' digits in the share name.
            If ANDAR_P1.Text = "10 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 1 - 10 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipals10a-printer", 2)
                End If
            End If

            ' The question says "11 Andar" in mixed case while the test uses the upper-case list
            ' text. Only the test text has to match the list; the question is free text.
            If ANDAR_P1.Text = "11 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 1 - 11 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipals11a-printer", 2)
                End If
            End If

            ' After Yes and OK, 12 ANDAR leads to vipals12a-printer. No leaves every selection as
            ' it was, so the user can change the floor and press Button1 again.
            If ANDAR_P1.Text = "12 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 1 - 12 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipals12a-printer", 2)
                End If
            End If

            ' 13 ANDAR has its own test like every other floor. This block has one test for each
            ' floor from 2 to 14, with none skipped.
            If ANDAR_P1.Text = "13 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 1 - 13 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipals13a-printer", 2)
                End If
            End If

            ' 14 ANDAR is the last test in the Paulista 1 block. A floor entry added to ANDAR_P1
            ' with no test here falls through all of them, and the click does nothing.
            If ANDAR_P1.Text = "14 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 1 - 14 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    ' After this the Paulista 1 block ends. The Paulista 2, Paulista 3 and Vila
                    ' tests that follow compare UNIDADES.Text again, and for this unit they are
                    ' all false.
                    Shell("cmd.exe /c start \\10.1.1.1\vipals14a-printer", 2)
                End If
            End If

        End If

        ' Paulista 2 starts with the colour mezzanine entry and then lists floors 1 to 12. The
        ' share name again carries the floor number; for example, "10 ANDAR" opens
        ' vippqs10a-printer.
        If UNIDADES.Text = "PAULISTA 2" Then

            ' As with the Paulista 1 colour entry, the text must match "MEZANINO ( COLORIDA )"
            ' exactly, spaces included.
            If ANDAR_P2.Text = "MEZANINO ( COLORIDA )" Then
                ' Worked case: PAULISTA 2 with "MEZANINO ( COLORIDA )" asks this question, and Yes
                ' then OK opens vippqsm-printer. It is the only Paulista 2 share here whose name
                ' has an m where the others have a floor number.
                If MsgBox("Confirma instalação da impressora da unidade Paulista 2 - Colorida ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vippqsm-printer", 2)
                End If
            End If

            ' Floor 1 here is a separate entry from the mezzanine and has its own share.
            If ANDAR_P2.Text = "1 ANDAR" Then
                ' 1 ANDAR under Paulista 2 asks about floor 1 and leads to vippqs1a-printer, not
                ' to the mezzanine share above.
                If MsgBox("Confirma instalação da impressora da unidade Paulista 2 - 1 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vippqs1a-printer", 2)
                End If
            End If

            ' 2 ANDAR gives a path ending in vippqs2a-printer. Every Paulista 2 floor from here
            ' through 12 ANDAR follows that form, with floor N opening vippqsNa-printer.
            If ANDAR_P2.Text = "2 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 2 - 2 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vippqs2a-printer", 2)
                End If
            End If

            ' The question and the share sit in the same branch. The floor named in this question,
            ' 3, is the floor in the share path below.
            If ANDAR_P2.Text = "3 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 2 - 3 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vippqs3a-printer", 2)
                End If
            End If

            ' 4 ANDAR leads to vippqs4a-printer. Shell does not wait, so pressing Button1 again
            ' during an install starts another cmd for the same share once both boxes are answered
            ' again.
            If ANDAR_P2.Text = "4 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 2 - 4 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vippqs4a-printer", 2)
                End If
            End If

            ' None of these tests is ElseIf. Every remaining Paulista 2 test still runs after a
            ' match, and each is a string compare that fails.
            If ANDAR_P2.Text = "5 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 2 - 5 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vippqs5a-printer", 2)
                End If
            End If

            ' 6 ANDAR shows a question naming 6 Andar, and the path ends in vippqs6a-printer.
            If ANDAR_P2.Text = "6 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 2 - 6 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vippqs6a-printer", 2)
                End If
            End If

            ' 7 ANDAR appears in several floor combos. Under PAULISTA 2 only ANDAR_P2 is compared,
            ' and the share opened is vippqs7a-printer.
            If ANDAR_P2.Text = "7 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 2 - 7 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vippqs7a-printer", 2)
                End If
            End If

            If ANDAR_P2.Text = "8 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 2 - 8 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vippqs8a-printer", 2)
                End If
            End If

            ' 9 ANDAR opens vippqs9a-printer after Yes and OK. With No, the handler goes on
            ' through the remaining tests, none of which match.
            If ANDAR_P2.Text = "9 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 2 - 9 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vippqs9a-printer", 2)
                End If
            End If

            ' Whole-string equality keeps "10 ANDAR" apart from "1 ANDAR". The text "10 ANDAR"
            ' fails the 1 ANDAR test above and is caught only here, which opens vippqs10a-printer.
            If ANDAR_P2.Text = "10 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 2 - 10 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vippqs10a-printer", 2)
                End If
            End If

            ' 11 ANDAR opens vippqs11a-printer. The question offers only Yes and No, so the user
            ' has to choose one before the handler can go on.
            If ANDAR_P2.Text = "11 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 2 - 11 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vippqs11a-printer", 2)
                End If
            End If

            ' 12 ANDAR is the highest Paulista 2 floor tested and gives vippqs12a-printer. An
            ' entry added to ANDAR_P2 without its own test reaches no share.
            If ANDAR_P2.Text = "12 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 2 - 12 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vippqs12a-printer", 2)
                End If
            End If

        End If

        ' Paulista 3 follows the same naming as the other Paulista units. For example, "3 ANDAR"
        ' opens vipfrc3a-printer.
        If UNIDADES.Text = "PAULISTA 3" Then

            ' Paulista 3 has no colour or mezzanine entry. Its tests start at 1 ANDAR, which opens
            ' vipfrc1a-printer.
            If ANDAR_P3.Text = "1 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 3 - 1 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipfrc1a-printer", 2)
                End If
            End If

            ' 2 ANDAR shows a question naming 2 Andar, and the path ends in vipfrc2a-printer.
            If ANDAR_P3.Text = "2 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 3 - 2 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipfrc2a-printer", 2)
                End If
            End If

            If ANDAR_P3.Text = "3 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 3 - 3 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipfrc3a-printer", 2)
                End If
            End If

            ' The Paulista 3 branches are copies of one another except for the floor number in
            ' three places: the test text, the question and the path.
            If ANDAR_P3.Text = "4 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 3 - 4 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipfrc4a-printer", 2)
                End If
            End If

            If ANDAR_P3.Text = "5 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 3 - 5 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipfrc5a-printer", 2)
                End If
            End If

            ' 6 ANDAR leads to vipfrc6a-printer once the user answers Yes and then OK.
            If ANDAR_P3.Text = "6 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 3 - 6 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipfrc6a-printer", 2)
                End If
            End If

            If ANDAR_P3.Text = "7 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 3 - 7 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipfrc7a-printer", 2)
                End If
            End If

            ' If ANDAR_P3.Text matches none of these literals, it passes every test here, and no
            ' message tells the user why nothing happened.
            If ANDAR_P3.Text = "8 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 3 - 8 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipfrc8a-printer", 2)
                End If
            End If

            If ANDAR_P3.Text = "9 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 3 - 9 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipfrc9a-printer", 2)
                End If
            End If

            If ANDAR_P3.Text = "10 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 3 - 10 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipfrc10a-printer", 2)
                End If
            End If

            ' 11 ANDAR opens vipfrc11a-printer. As in the other floor blocks, a No here leaves the
            ' combo selection in place for another try.
            If ANDAR_P3.Text = "11 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 3 - 11 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipfrc11a-printer", 2)
                End If
            End If

            ' 12 ANDAR ends the Paulista 3 tests with vipfrc12a-printer. Paulista 3 thus covers
            ' floors 1 to 12 with exactly one test each.
            If ANDAR_P3.Text = "12 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Paulista 3 - 12 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipfrc12a-printer", 2)
                End If
            End If

        End If

        ' Vila Mariana, like Berrini, has no floor list. The unit change handler hides every floor
        ' combo for it, so the share is chosen by the unit alone and no floor is read.
        If UNIDADES.Text = "VILA MARIANA" Then
            ' Worked case: VILA MARIANA asks this question without a floor, and Yes then OK opens
            ' vipvlm-printer. A floor left selected in any hidden combo is never read for this
            ' unit.
            If MsgBox("Confirma instalação da impressora da unidade Vila Mariana ?", 36) = MsgBoxResult.Yes Then
                MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                Shell("cmd.exe /c start \\10.1.1.1\vipvlm-printer", 2)
            End If
        End If

        ' Vila Olimpia lists LOJA, the colour mezzanine entry and floors 1 to 8, and each has its
        ' own share. ANDAR_VLO shares its "MEZANINO ( COLORIDA )" text with ANDAR_P2. Only the
        ' combo for the current unit is read, so the matching mezzanine share is always the one
        ' for this unit.
        If UNIDADES.Text = "VILA OLIMPIA" Then

            ' LOJA is the first item in ANDAR_VLO and is matched by its exact text like the
            ' floors.
            If ANDAR_VLO.Text = "LOJA" Then
                ' Worked case: VILA OLIMPIA with LOJA selected asks about the Loja entry and,
                ' after Yes and OK, opens vipvlol-printer.
                If MsgBox("Confirma instalação da impressora da unidade Vila Olimpia - Loja ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipvlol-printer", 2)
                End If
            End If

            ' The confirmation for this entry repeats the colour note so the user can tell it
            ' apart from the numbered floors.
            If ANDAR_VLO.Text = "MEZANINO ( COLORIDA )" Then
                If MsgBox("Confirma instalação da impressora da unidade Vila Olimpia - Mezanino ( Colorida ) ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    ' This mezzanine path ends in c-printer rather than a floor number, unlike the
                    ' numbered Vila Olimpia floors below.
                    Shell("cmd.exe /c start \\10.1.1.1\vipvloc-printer", 2)
                End If
            End If

            ' From 1 ANDAR on, Vila Olimpia floors follow the form floor N to vipvloNa-printer, so
            ' 1 ANDAR opens vipvlo1a-printer.
            If ANDAR_VLO.Text = "1 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Vila Olimpia - 1 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipvlo1a-printer", 2)
                End If
            End If

            If ANDAR_VLO.Text = "2 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Vila Olimpia - 2 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipvlo2a-printer", 2)
                End If
            End If

            If ANDAR_VLO.Text = "3 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Vila Olimpia - 3 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipvlo3a-printer", 2)
                End If
            End If

            ' The question names Vila Olimpia and the floor, the same unit and floor that the two
            ' tests above just compared.
            If ANDAR_VLO.Text = "4 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Vila Olimpia - 4 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipvlo4a-printer", 2)
                End If
            End If

            If ANDAR_VLO.Text = "5 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Vila Olimpia - 5 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipvlo5a-printer", 2)
                End If
            End If

            ' 6 ANDAR opens vipvlo6a-printer once the user answers Yes and then OK.
            If ANDAR_VLO.Text = "6 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Vila Olimpia - 6 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipvlo6a-printer", 2)
                End If
            End If

            If ANDAR_VLO.Text = "7 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Vila Olimpia - 7 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipvlo7a-printer", 2)
                End If
            End If

            ' 8 ANDAR is the last test for Vila Olimpia and the last in this handler. After it, or
            ' after any unmatched choice, the click ends with no further output.
            If ANDAR_VLO.Text = "8 ANDAR" Then
                If MsgBox("Confirma instalação da impressora da unidade Vila Olimpia - 8 Andar ?", 36) = MsgBoxResult.Yes Then
                    MsgBox("ATENÇÃO: Será solicitado usuario e senha para finalizar a instalação, verifique no seu e-mail seus dados e marque a opção LEMBRAR CREDENCIAIS e clique em OK." & vbNewLine & " " & vbNewLine & "Confirme a instalação dos drivers e aguarde a tela da fila de impressão ser exibida." & vbNewLine & " " & vbNewLine & "Assim que o processo for finalizado, o programa podera ser finalizado." & vbNewLine & " " & vbNewLine & "Caso não possua os dados de autenticação, favor enviar um e-mail para impressora@empresa.example informando seu nome completo, unidade, andar e e-mail." & vbNewLine & " " & vbNewLine & "Obrigado !", 64)
                    Shell("cmd.exe /c start \\10.1.1.1\vipvlo8a-printer", 2)
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Keeps the floor controls in step with the chosen unit. All floor combos sit at almost the
    ''' same point on the form, so exactly one may be visible at a time, or they would stack over
    ''' each other. Each branch shows the "Andar:" label and one combo and hides the rest; units
    ''' without floors hide them all. Adding another floor combo means adding a Hide for it in every
    ''' branch.
    ''' </summary>
    Private Sub UNIDADES_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UNIDADES.SelectedIndexChanged
        ' This event fires only when the selection changes. Until the first pick, Visible = False
        ' from the designer keeps the label and every floor combo hidden.
        If UNIDADES.Text = "BERRINI" OrElse UNIDADES.Text = "BARRA FUNDA" Then
            ' BERRINI and BARRA FUNDA need no floor, so the label is hidden along with every
            ' combo. Leaving TXT_ANDAR shown would display the Andar caption with no combo to go
            ' with it.
            TXT_ANDAR.Hide()
            ' Hide only sets Visible to False. The combo keeps its items and any selection it had,
            ' and that does no harm because Button1 never reads a combo for these units.
            ANDAR_PARAISO.Hide()
            ANDAR_P1.Hide()
            ANDAR_P2.Hide()
            ANDAR_P3.Hide()
            ANDAR_VLO.Hide()
        End If

        ' The Paraiso combo is shown and every other floor combo is hidden, so Button1 sees only
        ' the Paraiso floor choice on screen for this unit.
        If UNIDADES.Text = "PARAISO" Then
            ' Show sets Visible to True. A Paraiso floor picked before the unit was switched away
            ' and back is still selected, and Button1 will read it.
            TXT_ANDAR.Show()
            ANDAR_PARAISO.Show()
            ANDAR_P1.Hide()
            ANDAR_P2.Hide()
            ANDAR_P3.Hide()
            ANDAR_VLO.Hide()
        End If

        ' The order of Show and Hide within a branch does not matter, because all calls finish
        ' before the form repaints.
        If UNIDADES.Text = "PAULISTA 1" Then
            ' A unit text that matches none of these branches leaves every floor control as the
            ' last branch set it, because no branch acts as a default.
            TXT_ANDAR.Show()
            ' Together with the four Hides below, this leaves ANDAR_P1 as the only visible floor
            ' combo, which is the combo Button1 compares for PAULISTA 1.
            ANDAR_P1.Show()
            ANDAR_PARAISO.Hide()
            ANDAR_P2.Hide()
            ANDAR_P3.Hide()
            ANDAR_VLO.Hide()
        End If

        ' Shows ANDAR_P2, whose list starts with the mezzanine entry that Button1 tests first for
        ' this unit.
        If UNIDADES.Text = "PAULISTA 2" Then
            TXT_ANDAR.Show()
            ANDAR_P2.Show()
            ANDAR_PARAISO.Hide()
            ANDAR_P1.Hide()
            ANDAR_P3.Hide()
            ANDAR_VLO.Hide()
        End If

        ' Each branch that shows a floor touches six controls: the label, the combo it shows, and
        ' the four combos it hides.
        If UNIDADES.Text = "PAULISTA 3" Then
            TXT_ANDAR.Show()
            ANDAR_P3.Show()
            ANDAR_PARAISO.Hide()
            ANDAR_P1.Hide()
            ANDAR_P2.Hide()
            ANDAR_VLO.Hide()
        End If

        ' Same as the Berrini branch: no floor is needed, so the label is hidden too.
        If UNIDADES.Text = "VILA MARIANA" Then
            TXT_ANDAR.Hide()
            ANDAR_PARAISO.Hide()
            ANDAR_P1.Hide()
            ANDAR_P2.Hide()
            ANDAR_P3.Hide()
            ANDAR_VLO.Hide()
        End If

        ' LOJA and the mezzanine entry live in this combo, so it is shown even though they are not
        ' numbered floors.
        If UNIDADES.Text = "VILA OLIMPIA" Then
            TXT_ANDAR.Show()
            ANDAR_VLO.Show()
            ANDAR_PARAISO.Hide()
            ANDAR_P1.Hide()
            ANDAR_P2.Hide()
            ' ANDAR_P3 is the last one hidden. The unit tests in this handler are separate Ifs, so
            ' all seven are compared even after one has matched.
            ANDAR_P3.Hide()
        End If

    End Sub

    ''' <summary>
    ''' Handles Label1.Click with an empty body, so clicking that label changes nothing on the form.
    ''' </summary>
    Private Sub Label1_Click_1(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Clicking the Andar caption does nothing. The caption is shown and hidden only by
    ''' UNIDADES_SelectedIndexChanged.
    ''' </summary>
    Private Sub TXT_ANDAR_Click(sender As Object, e As EventArgs) Handles TXT_ANDAR.Click

    End Sub

    ''' <summary>
    ''' Picking an entry in ANDAR_VLO does nothing at once. The choice takes effect only when
    ''' Button1_Click reads ANDAR_VLO.Text.
    ''' </summary>
    Private Sub ANDAR_VLO_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ANDAR_VLO.SelectedIndexChanged

    End Sub


End Class
