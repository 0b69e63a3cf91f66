''' <summary>
''' Russian texts for Form1's interface. Form1_Load calls Translate when a file named "rus" is in
''' the working folder. Only texts change; the code in brackets stays as it is.
''' </summary>
Module Russian
    ''' <summary>
    ''' Sets only Text properties on Form1's default instance, so Form1's controls must already
    ''' exist when it runs. Calling it again changes nothing. The snippet each button inserts stays
    ''' the same in both languages.
    ''' </summary>
    Public Sub Translate()
        ' start screen
        Form1.Label4.Text = "Имя нового проекта:"
        Form1.BStartNew.Text = "Начать новый проект"
        ' Button2 is the start screen's load button, which
        ' LoadProject_OpensTheEditorWithTheFileAndTheStartName clicks.
        Form1.Button2.Text = "Загрузить проект"
        ' tabs and their headings
        Form1.TabPage2.Text = "Пакетный код (.bat)"
        ' vbCrLf splits the label over two lines.
        Form1.Label2.Text = "Пакетный код - " & vbCrLf & "Команды (.bat)"
        Form1.TabPage3.Text = "HTML-код (.html)"
        Form1.Label5.Text = "HTML-код (.html)"
        Form1.Label6.Text = "Больше в следующем обновлении"
        Form1.TabPage1.Text = "Сообщения об ошибках (.vbs)"
        Form1.Label1.Text = "Шаблоны - сообщения об ошибках (.vbs)"
        ' BatchCode snippets
        Form1.BBatint.Text = "начало (@echo off) всегда первым"
        Form1.BBatTitle.Text = "заголовок (title)"
        Form1.BBatcls.Text = "очистить экран (cls)"
        Form1.BBatText.Text = "текст (echo)"
        Form1.BBatMakeBlock.Text = "Создать блок (:)"
        Form1.BBatGoToBlock.Text = "Перейти к блоку (goto)"
        ' Button1 inserts the conditional goto line, "if %your_variable%==... goto
        ' your_block_name".
        Form1.Button1.Text = "Перейти к блоку по условию (if goto)"
        Form1.Button15.Text = "пауза (pause)"
        Form1.Button16.Text = "Задать переменную (set =)"
        Form1.Button17.Text = "Ввод пользователя (set /p =)"
        Form1.Button18.Text = "пропустить строку (echo.)"
        ' The bracketed command matches, character for character, the line this button inserts.
        Form1.Button19.Text = "ждать 10 сек. (timeout /t 10 >nul)"
        ' HTML snippets
        Form1.CheckBox1.Text = "Вывод в реальном времени"
        Form1.BHTMText.Text = "текст (<p>yourText</P>)"
        Form1.BHTMHeadingBiggest.Text = "Самый крупный заголовок (<h1></h1>)"
        Form1.Button3.Text = "фрейм (<iframe>yourOBJorURL</iframe>)"
        ' Doubled quotes are how VB escapes a quote, so the label shows type="text" with single
        ' quote marks.
        Form1.Button4.Text = "текстовое поле <input type=""text"" name=""Objname"" value=""YourText"">"
        Form1.Button5.Text = "кнопка <input type=""submit"" value=""YourText"">"
        ' ErrorMessages presets
        Form1.BCustomErrorMaker.Text = "Свое сообщение об ошибке"
        Form1.BGText.Text = "Обычный текст"
        Form1.BEText.Text = "Текст ошибки"
        Form1.BETextT.Text = "Текст ошибки + заголовок"
        Form1.BIQTextT.Text = "Текст вопроса + заголовок"
        Form1.BGTextchain.Text = "Цепочка обычного текста"
        ' File and Edit menus
        Form1.OpenToolStripMenuItem.Text = "Открыть"
        Form1.CompileToolStripMenuItem.Text = "Компилировать"
        Form1.SaveToolStripMenuItem.Text = "Сохранить"
        Form1.SaveAsToolStripMenuItem.Text = "Сохранить как"
        ' SaveToolStripMenuItem1 is a separate item from SaveToolStripMenuItem. It is the one that
        ' saves straight into the chosen folder without asking, so both get the same text.
        Form1.SaveToolStripMenuItem1.Text = "Сохранить"
        Form1.NewToolStripMenuItem.Text = "Создать"
        Form1.CloseToolStripMenuItem.Text = "Закрыть"
        Form1.OptionsToolStripMenuItem.Text = "Параметры"
        ' toolbar
        Form1.ToolStripButton2.Text = "Справка"
        Form1.ToolStripButton3.Text = "Обновить"
        Form1.ToolStripLabel1.Text = "Имя документа:"
    End Sub
End Module
