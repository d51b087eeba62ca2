' Switches the form's captions between Latin-letter and Arabic-letter wording, and links the Latin
' editor RichTextBox1 to its pop-up list form, formlatince. dileset reads elifba, rewrites the
' Text of menu items, toolbar buttons and status labels, and sets the five strips to left-to-right
' or right-to-left to match. Focusing RichTextBox1 stores it in Rich, calls dildeyish and can
' change the keyboard layout. Panelshow and Panelshow2 show formlatince or formerebce, preselect
' the entry that matches TextStr1 or TextStr2, and set FormLatinegu or FormErebgu.
' RichTextBox1_KeyDown drives formlatince only while FormLatinegu is True, and Panelshow is the
' shown code that sets it. Option Compare Text applies to this file only and makes its string
' comparisons ignore case.
Option Compare Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rewrites the captions in place and returns nothing, so it has to run again each time elifba
    ''' changes. A control that gets text in only one branch keeps whatever text it had before,
    ''' until the other branch sets it.
    ''' </summary>
    Sub dileset()
        ' When an assignment throws, for example because a control has not been created yet,
        ' execution moves on to the next line. A single failure leaves one caption unchanged and
        ' does not stop the rest.
        On Error Resume Next
        ' Only the value 1 selects the Latin-letter captions. Every other value, including 0 or an
        ' unset Integer, takes the Arabic-letter branch.
        If elifba = 1 Then
            ' ChrW builds each letter from its Unicode code point at run time. These letters
            ' therefore come out the same however the source file's literal characters were saved.
            ' Other lines type the same letters directly, and both forms produce identical
            ' strings.
            Me.Text = "T" & ChrW(252) & "rkc" & ChrW(601) & " Yazaq"
            IndexToolStripMenuItem.Text = "Proqıram Yardımı"
            ToolStripDropDownButton3.Text = "S" & ChrW(246) & "zl" & ChrW(601) & "rin Listi"
            SozlargusterToolStripMenuItem.Text = "S" & ChrW(246) & "z listin avtomatik g" & ChrW(246) & "ster" & ChrW(601) & "sin"
            SozlistiAvtomatikToolStripMenuItem.Text = "S" & ChrW(246) & "z listi avtomatik g" & ChrW(246) & "ster" & ChrW(601) & "sin"
            ErbcesozlerToolStripMenuItem.Text = "S" & ChrW(246) & "z Listi(" & ChrW(399) & "r" & ChrW(601) & "b " & ChrW(601) & "l.)"
            LatincesozlrToolStripMenuItem.Text = "S" & ChrW(246) & "z Listi(Latin " & ChrW(601) & "l.)"
            ErebcesozlerAvtomatikToolStripMenuItem.Text = ChrW(399) & "r" & ChrW(601) & "b " & ChrW(601) & "f.listi avtomatik g" & ChrW(246) & "ster" & ChrW(601) & "sin"
            LatincesozlerAvtomatikToolStripMenuItem.Text = "Latin " & ChrW(601) & "f.listi avtomatik g" & ChrW(246) & "ster" & ChrW(601) & "sin"
            ErebecesozlistiToolStripMenuItem.Text = "S" & ChrW(246) & "z Listi(" & ChrW(399) & "r" & ChrW(601) & "b " & ChrW(601) & "l.)"
            LatincesozlitsiToolStripMenuItem.Text = "S" & ChrW(246) & "z Listi(Latin " & ChrW(601) & "l.)"
            SozlistiToolStripMenuItem.Text = "S" & ChrW(246) & "zl" & ChrW(601) & "rin Listi"
            Sozlisti2ToolStripMenuItem.Text = "S" & ChrW(246) & "zl" & ChrW(601) & "rin Listi"
            TanitimSehifesiToolStripMenuItem.Text = "Tanıtım s" & ChrW(601) & "hif" & ChrW(601) & "si"
            SenedlerbirToolStripMenuItem.Text = "K" & ChrW(246) & ChrW(231) & ChrW(252) & "r" & ChrW(252) & "lm" & ChrW(252) & ChrW(351) & " S" & ChrW(601) & "n" & ChrW(601) & "dl" & ChrW(601) & "ri bir yer" & ChrW(601) & " y" & ChrW(305) & ChrW(287) & "maq"
            TarixToolStripMenuItem.Text = "Az" & ChrW(601) & "rbaycan t" & ChrW(601) & "qvimin Artır"
            LatinElifbasinaToolStripMenuItem.Text = "Latinc" & ChrW(601) & " S" & ChrW(601) & "n" & ChrW(601) & "d" & ChrW(601)
            ErebElifbasinaToolStripMenuItem.Text = ChrW(399) & "r" & ChrW(601) & "bc" & ChrW(601) & " S" & ChrW(601) & "n" & ChrW(601) & "d" & ChrW(601)
            TarixSalToolStripMenuItem.Text = "Az" & ChrW(601) & "rbaycan t" & ChrW(601) & "qvimin Artır"
            TarixSalToolStripMenuItem1.Text = "Az" & ChrW(601) & "rbaycan t" & ChrW(601) & "qvimin Artır"
            ƏrəbToolStripMenuItem.Text = ChrW(399) & "rəb"
            LatinToolStripMenuItem.Text = "Latin"
            ErebceToolStripMenuItem3.Text = "Ərəb Əlifbası"
            LatinceToolStripMenuItem3.Text = "Latin Əlifbası"
            AvtomaToolStripMenuItem.Text = "Avtomatik Se" & ChrW(231) & "sin"
            LarinErebNorToolStripMenuItem.Text = "Normal K" & ChrW(246) & ChrW(231) & "ür(Latin-" & ChrW(399) & "r" & ChrW(601) & "b)"
            LatinErbDitatinToolStripMenuItem.Text = "Diyakritik " & ChrW(399) & "lam" & ChrW(601) & "tl" & ChrW(601) & "rl" & ChrW(601) & " K" & ChrW(246) & ChrW(231) & ChrW(252) & "r(Latin-" & ChrW(399) & "r" & ChrW(601) & "b)"
            LatinebButnDiyarkToolStripMenuItem.Text = "B" & ChrW(252) & "t" & ChrW(252) & "n Diyakritik " & ChrW(399) & "lam" & ChrW(601) & "tl" & ChrW(601) & "rl" & ChrW(601) & " K" & ChrW(246) & ChrW(231) & ChrW(252) & "r(Latin-" & ChrW(399) & "r" & ChrW(601) & "b)"
            EreBlatinToolStripMenuItem.Text = ChrW(399) & "r" & ChrW(601) & "bd" & ChrW(601) & "n Latin" & ChrW(601) & "(Normal)"
            ErebLatinFontikToolStripMenuItem1.Text = ChrW(399) & "r" & ChrW(601) & "bd" & ChrW(601) & "n Latin" & ChrW(601) & "(Diyakritik " & ChrW(399) & "lam" & ChrW(601) & "tl" & ChrW(601) & "rl" & ChrW(601) & ")"
            AvtomatikDməkToolStripMenuItem.Text = "Avtomatik d" & ChrW(601) & "yi" & ChrW(351) & "m" & ChrW(601) & "k"
            ' ToolStripButton10 and ToolStripButton11 are assigned again further down this branch.
            ' Those later values are the ones the user sees, so edit them there.
            ToolStripButton10.Text = "T" & ChrW(252) & "rkc" & ChrW(601) & " Keybord"
            ToolStripButton11.Text = "Sayıları Yazılışa " & ChrW(199) & "evir"
            ToolStripStatusLabel1.Text = "S" & ChrW(601) & "tir"
            ToolStripStatusLabel4.Text = "S" & ChrW(252) & "t" & ChrW(252) & "n"
            ToolStripStatusLabel7.Text = "S" & ChrW(601) & "s Qanunu :"
            ToolStripDropDownButton1.Text = "Yazının Əlifbası"
            ƏrəbƏlifbasıToolStripMenuItem.Text = ChrW(399) & "r" & ChrW(601) & "b Əlifbası"
            LatinƏlifbasıToolStripMenuItem.Text = "Latin Əlifbası"


            ' Only these five strips are switched back to left-to-right. RichTextBox1,
            ' RichTextBox2 and the rest of the form keep their current RightToLeft value.
            MenuStrip1.RightToLeft = Windows.Forms.RightToLeft.No
            ToolStrip2.RightToLeft = Windows.Forms.RightToLeft.No
            ToolStrip1.RightToLeft = Windows.Forms.RightToLeft.No
            ContextMenuStrip1.RightToLeft = Windows.Forms.RightToLeft.No
            ContextMenuStrip2.RightToLeft = Windows.Forms.RightToLeft.No


            ' An ampersand in a caption makes the following character the access key (Alt plus
            ' that letter). In "Çı&x" the key is the letter after the ampersand, not the first
            ' letter. A caption with no ampersand has no access key.
            ToolStripMenuItem10.Text = "Fayl"
            ToolStripMenuItem18.Text = "&Yeni Latincə"
            ToolStripMenuItem19.Text = "&Latincə Aç"
            ToolStripMenuItem11.Text = "&Yeni " & ChrW(399) & "r" & ChrW(601) & "bc" & ChrW(601)
            ToolStripMenuItem12.Text = "&" & ChrW(399) & "r" & ChrW(601) & "bc" & ChrW(601) & "  Aç"
            ToolStripMenuItem20.Text = "&Saxla"
            ToolStripMenuItem21.Text = "Yeni adla saxla"
            ToolStripMenuItem13.Text = "&Saxla(" & ChrW(399) & "r" & ChrW(601) & "bc" & ChrW(601) & ")"
            ToolStripMenuItem14.Text = "Yeni adla saxla(" & ChrW(399) & "r" & ChrW(601) & "bc" & ChrW(601) & ")"
            ToolStripMenuItem15.Text = "&Çap"
            ToolStripMenuItem16.Text = "Çap görünüşü"
            ToolStripMenuItem17.Text = "Çı&x"
            EditToolStripMenuItem.Text = "Redaktə"
            UndoToolStripMenuItem.Text = "Qaytar"
            RedoToolStripMenuItem.Text = "&Qabağa"
            CutToolStripMenuItem.Text = "Kəs"
            CopyToolStripMenuItem.Text = "Götür"
            PasteToolStripMenuItem.Text = "Əlavə et"
            SelectAllToolStripMenuItem.Text = "Hamısını seç"
            BöyükHərfEtToolStripMenuItem.Text = "Böyük hərf et"
            BalaToolStripMenuItem.Text = "Kiçik hərf et"
            BuSozKochmeToolStripMenuItem.Text = "Bu söz köçürülməsin"
            BuXətKöçürülməsinToolStripMenuItem.Text = "Bu Sətir köçürülməsin"
            KochurToolStripMenuItem.Text = "Köcür..."
            KochurnormalToolStripMenuItem.Text = "Latindən " & ChrW(399) & "rəbc" & ChrW(601) & "y" & ChrW(601) & " (Normal K" & ChrW(246) & ChrW(231) & "ür)"
            KochurfontikToolStripMenuItem.Text = "Latindən " & ChrW(399) & "rəbc" & ChrW(601) & "y" & ChrW(601) & " (Diyakritik " & ChrW(399) & "lam" & ChrW(601) & "tl" & ChrW(601) & "rl" & ChrW(601) & " K" & ChrW(246) & ChrW(231) & "ür)"
            KochorbutunToolStripMenuItem.Text = "Latindən " & ChrW(399) & "rəbc" & ChrW(601) & "y" & ChrW(601) & " (B" & ChrW(252) & "t" & ChrW(252) & "n Diyakritik " & ChrW(399) & "lam" & ChrW(601) & "tl" & ChrW(601) & "rl" & ChrW(601) & " K" & ChrW(246) & ChrW(231) & "ür)"
            ErebceLatinToolStripMenuItem.Text = ChrW(399) & "r" & ChrW(601) & "bc" & ChrW(601) & "d" & ChrW(601) & "n Latinc" & ChrW(601) & "y" & ChrW(601) & "(normaldan k" & ChrW(246) & ChrW(231) & "ür)"
            EreblatinFontikToolStripMenuItem.Text = ChrW(399) & "r" & ChrW(601) & "bc" & ChrW(601) & "d" & ChrW(601) & "n Latinc" & ChrW(601) & "y" & ChrW(601) & "(Diyakritik " & ChrW(399) & "lam" & ChrW(601) & "tl" & ChrW(601) & "rl" & ChrW(601) & ")"
            KiriltolatinToolStripMenuItem.Text = "Kirild" & ChrW(601) & "n Latin" & ChrW(601)
            ToolsToolStripMenuItem.Text = ChrW(304) & "mkanlar"
            YanYanaToolStripMenuItem.Text = "S" & ChrW(601) & "n" & ChrW(601) & "dl" & ChrW(601) & "r Yan Yana d" & ChrW(252) & "z" & ChrW(252) & "ls" & ChrW(252) & "n"
            AshagiustToolStripMenuItem.Text = "S" & ChrW(601) & "n" & ChrW(601) & "dl" & ChrW(601) & "r A" & ChrW(351) & "a" & ChrW(287) & "ı " & ChrW(252) & "st d" & ChrW(252) & "z" & ChrW(252) & "ls" & ChrW(252) & "n"
            EsliGorunsunToolStripMenuItem.Text = "Latinc" & ChrW(601) & " g" & ChrW(246) & "r" & ChrW(252) & "ns" & ChrW(252) & "n"
            ErebceGorunsunToolStripMenuItem.Text = ChrW(399) & "r" & ChrW(601) & "bc" & ChrW(601) & " g" & ChrW(246) & "r" & ChrW(252) & "ns" & ChrW(252) & "n"
            KeybordToolStripMenuItem.Text = "T" & ChrW(252) & "rkc" & ChrW(601) & " Keybord"
            ElifbaToolStripMenuItem.Text = "Proqramın Əlifbası"
            AvtomatikkocurToolStripMenuItem.Text = "Avtomatik k" & ChrW(246) & "c" & ChrW(252) & "r" & ChrW(252) & "ls" & ChrW(252) & "n"
            AvtomatikKocreuldenToolStripMenuItem.Text = "Avtomatik k" & ChrW(246) & "c" & ChrW(252) & "r" & ChrW(252) & "n Ayrıntıları"
            DilImkalariToolStripMenuItem.Text = "Dil imkaları"
            QaliIcnelerToolStripMenuItem.Text = "Qalın incə yalınışların tapmaq"
            HecalarenleToolStripMenuItem.Text = "Heca ilə rəngləmə"
            EdelerkocurToolStripMenuItem.Text = "Sayıları " & ChrW(199) & "evir"
            SeclinenEDecevirToolStripMenuItem.Text = "Seçilən sayını " & ChrW(199) & "evir"
            HelpToolStripMenuItem.Text = "Yardım"
            ContentsToolStripMenuItem.Text = "&Əlaqə bağlamaq"
            AboutToolStripMenuItem.Text = "&Bizə Görə"

            ' These captions, together with Form6showToolStripMenuItem below, are set only in this
            ' branch. ButtwnlarToolStripMenuItem and Form6showToolStripMenuItem are never
            ' reassigned in the Arabic-letter branch, so they keep this text after a switch.
            ButtwnlarToolStripMenuItem.Text = "buttwnlar"
            SekilciAlToolStripMenuItem.Text = "sekilci al"
            FormSozlerToolStripMenuItem.Text = "form sozler"
            SozAlListToolStripMenuItem.Text = "soz Al List"
            SaveToolStripMenuItem.Text = "save"
            YenidenListiYenileToolStripMenuItem.Text = "yeniden listi yenile"
            Form6showToolStripMenuItem.Text = "form6show"

            DilYardımıToolStripMenuItem.Text = "Dil yardımı"
            ToolStripMenuItem26.Text = "Dilimizin dərsləri"
            FonetikaToolStripMenuItem.Text = "Fonetika(dilimizin əsas qaydaları)"
            FonetikTehlilToolStripMenuItem.Text = "Fonetik təhlil"
            LeksikaToolStripMenuItem.Text = "Leksika"
            SozunTerkibHisseleriToolStripMenuItem.Text = "Sözün tərkib hissələri"
            SozYaradiciliğiToolStripMenuItem.Text = "Söz yaradıcılığı"
            MorfologiyaToolStripMenuItem.Text = "Morfologiya"
            İsimToolStripMenuItem.Text = ChrW(304) & "sim"
            İsimlerinHallanmasiVeMorfolojToolStripMenuItem.Text = ChrW(304) & "simlərin hallanması və morfoloji təhlili"
            IsminMensubiyyetToolStripMenuItem.Text = "ismin mənsubiyyətə görə dəyişməsi"
            SifetSifetinToolStripMenuItem.Text = "Sifət,sifətin quruluşca növləri"
            SayToolStripMenuItem.Text = "Say"
            EvezlikToolStripMenuItem.Text = "Əvəzlik"
            FelToolStripMenuItem.Text = "Fel"
            SifetinMuqayiseToolStripMenuItem.Text = "Sifətin müqayisə dərəcələri"
            FelinQuruluscaToolStripMenuItem.Text = "Felin quruluşca növləri"
            FelinQrammatikToolStripMenuItem.Text = "Felin qrammatik məna növləri"
            BeziSaitToolStripMenuItem.Text = "Bəzi sait səslərin tələffüzü"

            ToolStripMenuItem1.Text = "Qaytar"
            ToolStripMenuItem2.Text = "Geri"
            ToolStripMenuItem3.Text = "Kəs"
            ToolStripMenuItem4.Text = "Götür"
            ToolStripMenuItem5.Text = "Artır"
            ToolStripMenuItem6.Text = "Hamısını seç"
            KocurLatinToolStripMenuItem.Text = "Köçür(Normal " & ChrW(399) & "rəb " & ChrW(399) & "lifbas" & ChrW(305) & "na)"
            KocurLatinFontikToolStripMenuItem.Text = "Köçür(Diyakritik " & ChrW(399) & "lam" & ChrW(601) & "tl" & ChrW(601) & "rl" & ChrW(601) & ")"
            KocurbutunFontikToolStripMenuItem.Text = "Köçür(B" & ChrW(252) & "t" & ChrW(252) & "n Diyakritik " & ChrW(399) & "lam" & ChrW(601) & "tl" & ChrW(601) & "rl" & ChrW(601) & ")"
            ToolStripMenuItem28.Text = "Qaytar"
            ToolStripMenuItem29.Text = "Geri"
            ToolStripMenuItem30.Text = "Kəs"
            ToolStripMenuItem31.Text = "Götür"
            ToolStripMenuItem32.Text = "Əlavə et"
            ToolStripMenuItem33.Text = "Hamısını seç"
            LatinceyeKocurToolStripMenuItem.Text = "Latin Əlifbasına Köçür"
            LatinceyeFontikdenKocurToolStripMenuItem.Text = "Latin Əlifbasına Köçür(Diyakritik Əlamətlərlə)"
            ' These override the values given to ToolStripButton10 and ToolStripButton11 earlier
            ' in this branch, because the last assignment wins.
            ToolStripButton10.Text = "Türkcə keybord"
            ToolStripButton11.Text = "Ədədləri Çevir"
            ToolStripMenuItem36.Text = "Heca ilə rəngləmə"
            ToolStripDropDownButton2.Text = "Proqram Əlifbası"
            ' ToolStripButton7, 8, 9, 13 and 14 are set here and again just below with the same
            ' strings. Both groups must be changed together, or the lower group overwrites an edit
            ' made here.
            ToolStripButton7.Text = "Normal Köçür"
            ToolStripButton8.Text = "Diyakritik Əlamətlərlə Köçür"
            ToolStripButton9.Text = "Bütün Diyakritik Əlamətlərlə Köçür"
            ToolStripButton13.Text = "Ərəb> Latin"
            ToolStripButton14.Text = "Ərəb >Latin Diyakritik köçür"

            ToolStripButton7.Text = "Normal Köçür"
            ToolStripButton8.Text = "Diyakritik Əlamətlərlə Köçür"
            ToolStripButton9.Text = "Bütün Diyakritik Əlamətlərlə Köçür"
            ToolStripButton13.Text = "Ərəb> Latin"
            ToolStripButton14.Text = "Ərəb >Latin Diyakritik köçür"

            ToolStripLabel2.Text = "Ərəb Əlifbası"
            NewToolStripButton1.Text = "&Yeni Ərəbcə Sənəd Aç"
            OpenToolStripButton1.Text = "Ərəbcə Sənəd Aç"
            SaveToolStripButton1.Text = "&Ərəbcə Sənədi Saxla"
            CutToolStripButton1.Text = "Kəs"
            CopyToolStripButton1.Text = "Götür"
            PasteToolStripButton1.Text = "Artır"
            ToolStripButton18.Text = "Sağ"
            ToolStripButton17.Text = "Ara"
            ToolStripButton16.Text = "Sol"

            ToolStripButton19.Text = "Sağdan Sola"
            ToolStripButton29.Text = "Axtar"
            ToolStripLabel1.Text = "Latin Əlifbası"
            NewToolStripButton2.Text = "&Yeni Latincə Sənəd"
            OpenToolStripButton2.Text = "&Latincə Sənəd Aç"
            SaveToolStripButton2.Text = "&Sənədi Saxla"
            CutToolStripButton2.Text = "Kəs"
            CopyToolStripButton2.Text = "&Götür"
            PasteToolStripButton2.Text = "&Artır"
            ToolStripButton15.Text = "Sol"
            ToolStripButton20.Text = "Ara"
            ToolStripButton21.Text = "Sağ"
            ToolStripButton22.Text = "Sağdan Sola"
            ToolStripButton31.Text = "Axtar"

        Else
            ' Arabic-letter captions. The strings are stored as literals, so the source file must
            ' keep its Unicode encoding for them to survive.
            Me.Text = "تورکجه یازاق"
            IndexToolStripMenuItem.Text = "پروقیرام یاردیمی"


            TanitimSehifesiToolStripMenuItem.Text = "تانیتیم صحیفه سی"
            ToolStripDropDownButton3.Text = "سؤزلرین لیستی"
            SozlargusterToolStripMenuItem.Text = "سؤز لیستین اوتوماتیک گؤسترسین"
            SozlistiAvtomatikToolStripMenuItem.Text = "سؤز لیستین اوتوماتیک گؤسترسین"
            ErbcesozlerToolStripMenuItem.Text = "سؤز لیستی-عرب الیفباسی"
            LatincesozlrToolStripMenuItem.Text = "سؤز لیستی-لاتین الیفباسی"
            ErebcesozlerAvtomatikToolStripMenuItem.Text = "عرب ال. لیستی اوتوماتیک گؤسترسین"
            LatincesozlerAvtomatikToolStripMenuItem.Text = "لاتین ال. لیستی اوتوماتیک گؤسترسین"
            ErebecesozlistiToolStripMenuItem.Text = "سؤز لیستی-عرب الیفباسی"
            LatincesozlitsiToolStripMenuItem.Text = "سؤز لیستی-لاتین الیفباسی"
            SozlistiToolStripMenuItem.Text = "سؤزلرین لیستی"
            Sozlisti2ToolStripMenuItem.Text = "سؤزلرین لیستی"

            SenedlerbirToolStripMenuItem.Text = "کؤچورولموش سندلری بیر يئره يیغماق"
            TarixToolStripMenuItem.Text = "آذربایجان تقویمین آرتیر"
            LatinElifbasinaToolStripMenuItem.Text = "لاتینجه سنده"
            ErebElifbasinaToolStripMenuItem.Text = "عربجه سنده"
            TarixSalToolStripMenuItem.Text = "آذربایجان تقویمین آرتیر"
            TarixSalToolStripMenuItem1.Text = "آذربایجان تقویمین آرتیر"
            ƏrəbToolStripMenuItem.Text = "عرب الیفباسی"
            LatinToolStripMenuItem.Text = "لاتین الیفباسی"
            ErebceToolStripMenuItem3.Text = "عرب الیفباسی"
            LatinceToolStripMenuItem3.Text = "لاتین الیفباسی"
            AvtomaToolStripMenuItem.Text = "اوتوماتیک سئچسین"
            LarinErebNorToolStripMenuItem.Text = "لاتیندن عربجه‌يه (نرمال کؤچور)"
            LatinErbDitatinToolStripMenuItem.Text = "لاتیندن عربجه‌يه (دياکریتیک علامتلرله کؤچور)"
            LatinebButnDiyarkToolStripMenuItem.Text = "لاتیندن عربجه‌يه (بوتون دياکریتیک علامتلرله کؤچور)"
            EreBlatinToolStripMenuItem.Text = "عربجه‌دن لاتینجه‌يه(نرمال دان کؤچور)"
            ErebLatinFontikToolStripMenuItem1.Text = "عربجه‌دن لاتینجه‌يه(دياکریتیک علامتلرله)"
            AvtomatikDməkToolStripMenuItem.Text = "اوتوماتیک دَییشمک"
            ToolStripButton10.Text = "تورکجه کئیبورد"
            ToolStripButton11.Text = "ساییلاری یازیلیشلا چئویر"
            ToolStripStatusLabel1.Text = "سطیر"
            ToolStripStatusLabel4.Text = "ستون"
            ToolStripStatusLabel7.Text = "سس قانونو :"

            ToolStripDropDownButton1.Text = "یازیلیش الیفباسی"
            ƏrəbƏlifbasıToolStripMenuItem.Text = "عرب الیفباسی"
            LatinƏlifbasıToolStripMenuItem.Text = "لاتین الیفباسی"


            ' Right-to-left mirrors the item order and the text direction of these five strips
            ' only. Any other control's RightToLeft value is left as it was.
            MenuStrip1.RightToLeft = Windows.Forms.RightToLeft.Yes
            ToolStrip2.RightToLeft = Windows.Forms.RightToLeft.Yes
            ToolStrip1.RightToLeft = Windows.Forms.RightToLeft.Yes
            ContextMenuStrip1.RightToLeft = Windows.Forms.RightToLeft.Yes
            ContextMenuStrip2.RightToLeft = Windows.Forms.RightToLeft.Yes

            ToolStripMenuItem10.Text = "فايل"
            ToolStripMenuItem18.Text = "&يئنی لاتینجه"
            ToolStripMenuItem19.Text = "&لاتینجه آچ"
            ToolStripMenuItem11.Text = "&يئنی عربجه"
            ToolStripMenuItem12.Text = "&عربجه  آچ"
            ToolStripMenuItem20.Text = "&ساخلا"
            ToolStripMenuItem21.Text = "يئنی آدلا ساخلا"
            ToolStripMenuItem13.Text = "&ساخلا(عربجه)"
            ToolStripMenuItem14.Text = "يئنی آدلا ساخلا(عربجه)"
            ToolStripMenuItem15.Text = "&چاپ"
            ToolStripMenuItem16.Text = "چاپ گؤرونوشو"
            ToolStripMenuItem17.Text = "چی&خ"
            EditToolStripMenuItem.Text = "رئداکته"
            UndoToolStripMenuItem.Text = "قايتار"
            RedoToolStripMenuItem.Text = "&قاباغا"
            CutToolStripMenuItem.Text = "کس"
            CopyToolStripMenuItem.Text = "گؤتور"
            PasteToolStripMenuItem.Text = "علاوه ائت"
            SelectAllToolStripMenuItem.Text = "هامیسینی سئچ"
            BöyükHərfEtToolStripMenuItem.Text = "بؤيوک حرف ائت"
            BalaToolStripMenuItem.Text = "کیچیک حرف ائت"
            BuSozKochmeToolStripMenuItem.Text = "بو سؤز کؤچورولمه‌سین"
            BuXətKöçürülməsinToolStripMenuItem.Text = "بو سطیر کؤچورولمه‌سین"
            KochurToolStripMenuItem.Text = "کؤجور..."
            KochurnormalToolStripMenuItem.Text = "لاتیندن عربجه‌يه (نرمال کؤچور)"
            KochurfontikToolStripMenuItem.Text = "لاتیندن عربجه‌يه (دياکریتیک علامتلرله کؤچور)"
            KochorbutunToolStripMenuItem.Text = "لاتیندن عربجه‌يه (بوتون دياکریتیک علامتلرله کؤچور)"
            ErebceLatinToolStripMenuItem.Text = "عربجه‌دن لاتینجه‌يه(نرمال دان کؤچور)"
            EreblatinFontikToolStripMenuItem.Text = "عربجه‌دن لاتینجه‌يه(دياکریتیک علامتلرله)"
            KiriltolatinToolStripMenuItem.Text = "کیریلدن لاتینه"
            ToolsToolStripMenuItem.Text = "ایمکانلار"
            YanYanaToolStripMenuItem.Text = "سندلر یان یانا دوزولسون"
            AshagiustToolStripMenuItem.Text = "سندلر آشاغی اوسته دوزولسون"
            EsliGorunsunToolStripMenuItem.Text = "لاتینجه گؤرونسون"
            ErebceGorunsunToolStripMenuItem.Text = "عربجه گؤرونسون"
            KeybordToolStripMenuItem.Text = "تورکجه کئيبورد"
            ElifbaToolStripMenuItem.Text = "پروقرامین الیفباسی"
            AvtomatikkocurToolStripMenuItem.Text = "اوتوماتیک کؤجورولسون"
            AvtomatikKocreuldenToolStripMenuItem.Text = "اوتوماتیک کؤجورون آيرینتیلاری"
            DilImkalariToolStripMenuItem.Text = "دیل ایمکالاری"
            QaliIcnelerToolStripMenuItem.Text = "قالین اینجه يالینیشلارین تاپماق"
            HecalarenleToolStripMenuItem.Text = "هئجا ایله رنگله‌مه"
            EdelerkocurToolStripMenuItem.Text = "سايیلاری چئویر"
            SeclinenEDecevirToolStripMenuItem.Text = "سئچیلن سايینی چئویر"
            HelpToolStripMenuItem.Text = "ياردیم"
            ContentsToolStripMenuItem.Text = "بیزله علاقه باغلاماق"
            AboutToolStripMenuItem.Text = "&بیزه گؤره"

            ' ButtwnlarToolStripMenuItem and Form6showToolStripMenuItem are not set in this
            ' branch. They keep the text the Latin branch or the designer gave them.
            SekilciAlToolStripMenuItem.Text = "سئکیلجی آل"
            FormSozlerToolStripMenuItem.Text = "فورم سوزلئر"
            SozAlListToolStripMenuItem.Text = "سوز آل لیست"
            SaveToolStripMenuItem.Text = "ساوئ"
            YenidenListiYenileToolStripMenuItem.Text = "يئنیدئن لیستی يئنیلئ"


            DilYardımıToolStripMenuItem.Text = "دیل ياردیمی"
            ToolStripMenuItem26.Text = "دیلیمیزین درسلری"
            FonetikaToolStripMenuItem.Text = "فونئتیکا(دیلیمیزین اساس قايدالاری)"
            FonetikTehlilToolStripMenuItem.Text = "فونئتیک تحلیل"
            LeksikaToolStripMenuItem.Text = "لئکسیکا"
            SozunTerkibHisseleriToolStripMenuItem.Text = "سؤزون ترکیب حیسسه‌لری"
            SozYaradiciliğiToolStripMenuItem.Text = "سؤز يارادیجیلیغی"
            MorfologiyaToolStripMenuItem.Text = "مورفولوگیيا"
            İsimToolStripMenuItem.Text = "ایسیم"
            İsimlerinHallanmasiVeMorfolojToolStripMenuItem.Text = "ایسیملرین حاللانماسی و مورفولوژی تحلیلی"
            IsminMensubiyyetToolStripMenuItem.Text = "ایسمین منسوبیته گؤره ديَیشمه‌سی"
            SifetSifetinToolStripMenuItem.Text = "صیفت،صیفتین قورولوشجا نؤولری"
            SayToolStripMenuItem.Text = "ساي"
            EvezlikToolStripMenuItem.Text = "عوضلیک"
            FelToolStripMenuItem.Text = "فعل"
            SifetinMuqayiseToolStripMenuItem.Text = "صیفتین موقايیسه دره‌جه‌لری"
            FelinQuruluscaToolStripMenuItem.Text = "فعلین قورولوشجا نؤولری"
            FelinQrammatikToolStripMenuItem.Text = "فعلین قرامماتیک معنا نؤولری"
            BeziSaitToolStripMenuItem.Text = "بعضی صایت سسلرین تلفّوظو"

            ToolStripMenuItem1.Text = "قايتار"
            ToolStripMenuItem2.Text = "گئری"
            ToolStripMenuItem3.Text = "کس"
            ToolStripMenuItem4.Text = "گؤتور"
            ToolStripMenuItem5.Text = "آرتیر"
            ToolStripMenuItem6.Text = "هامیسینی سئچ"
            KocurLatinToolStripMenuItem.Text = "کؤچور(نرمال عرب الیفباسینا)"
            KocurLatinFontikToolStripMenuItem.Text = "کؤچور(دياکریتیک علامتلرله)"
            KocurbutunFontikToolStripMenuItem.Text = "کؤچور(بوتون دياکریتیک علامتلرله)"
            ToolStripMenuItem28.Text = "قايتار"
            ToolStripMenuItem29.Text = "گئری"
            ' Only this branch assigns ToolStripSeparator1.Text; the Latin branch never touches
            ' it.
            ToolStripSeparator1.Text = ""
            ToolStripMenuItem30.Text = "کس"
            ToolStripMenuItem31.Text = "گؤتور"
            ToolStripMenuItem32.Text = "آرتیر"
            ToolStripMenuItem33.Text = "هامیسینی سئچ"
            LatinceyeKocurToolStripMenuItem.Text = "لاتین الیفباسینا کؤچور"
            LatinceyeFontikdenKocurToolStripMenuItem.Text = "لاتین الیفباسینا کؤچور(دياکریتیک علامتلرله)"
            ' As in the Latin branch, ToolStripButton10 and ToolStripButton11 were already set
            ' above. These later assignments decide the final captions.
            ToolStripButton10.Text = "تورکجه کئيبورد"
            ToolStripButton11.Text = "ساییلاری چئویر"
            ToolStripMenuItem36.Text = "هئجا ایله رنگله‌مه"
            ToolStripDropDownButton2.Text = "پروقرام الیفباسی"
            ToolStripButton7.Text = "نرمال کؤچور"
            ToolStripButton8.Text = "دياکریتیک علامتلرله کؤچور"
            ToolStripButton9.Text = "بوتون دياکریتیک علامتلرله کؤچور"
            ToolStripButton13.Text = "عرب> لاتین"
            ToolStripButton14.Text = "عرب >لاتین دياکریتیک کؤچور"

            ' These repeat the five assignments just above word for word, so an edit to either
            ' group has to be made to both.
            ToolStripButton7.Text = "نرمال کؤچور"
            ToolStripButton8.Text = "دياکریتیک علامتلرله کؤچور"
            ToolStripButton9.Text = "بوتون دياکریتیک علامتلرله کؤچور"
            ToolStripButton13.Text = "عرب> لاتین"
            ToolStripButton14.Text = "عرب >لاتین دياکریتیک کؤچور"

            ToolStripLabel2.Text = "عرب الیفباسی"
            NewToolStripButton1.Text = "&يئنی عربجه سند آچ"
            OpenToolStripButton1.Text = "عربجه سند آچ"
            SaveToolStripButton1.Text = "&عربجه سنه‌دی ساخلا"
            CutToolStripButton1.Text = "کس"
            CopyToolStripButton1.Text = "گؤتور"
            PasteToolStripButton1.Text = "آرتیر"
            ToolStripButton18.Text = "ساغ"
            ToolStripButton17.Text = "آرا"
            ToolStripButton16.Text = "سول"
            ToolStripButton19.Text = "ساغدان سولا"
            ToolStripButton29.Text = "آختار"
            ToolStripLabel1.Text = "لاتین الیفباسی"
            NewToolStripButton2.Text = "&يئنی لاتینجه سند"
            OpenToolStripButton2.Text = "&لاتینجه سند آچ"
            SaveToolStripButton2.Text = "&سنه‌دی ساخلا"
            CutToolStripButton2.Text = "کس"
            CopyToolStripButton2.Text = "&گؤتور"
            PasteToolStripButton2.Text = "&آرتیر"
            ToolStripButton15.Text = "سول"
            ToolStripButton20.Text = "آرا"
            ToolStripButton21.Text = "ساغ"
            ToolStripButton22.Text = "ساغدان سولا"
            ToolStripButton31.Text = "آختار"


        End If


    End Sub

    ''' <summary>
    ''' Runs when the menu item is clicked and forwards everything to Knormal. RichTextBox1 is
    ''' passed first and RichTextBox2 second, and ByfontToolStripMenuItem.Checked is read at the
    ''' moment of the click. Toggling that item later does not affect a call already made.
    ''' </summary>
    Private Sub KochurnormalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KochurnormalToolStripMenuItem.Click
        ' An exception that escapes Knormal is swallowed here. The click then ends silently, with
        ' whatever Knormal had already written left in place.
        On Error Resume Next
        Call Knormal(RichTextBox1, RichTextBox2, ToolStripProgressBar1, ByfontToolStripMenuItem.Checked, ListBox1, ListBox2, ListBox3)
    End Sub

    ''' <summary>
    ''' Fires whenever RichTextBox1 receives focus, including when Panelshow calls
    ''' RichTextBox1.Focus.
    ''' </summary>
    Private Sub RichTextBox1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.GotFocus

        On Error Resume Next
        ' Rich is assigned before dildeyish runs, so any read of Rich during dildeyish already
        ' sees RichTextBox1 rather than the previously focused editor.
        Rich = RichTextBox1
        dildeyish()

        ' The layout is switched only while the menu item is checked. When it is unchecked, the
        ' keyboard layout the user had stays active on focus.
        If AvtomatikDməkToolStripMenuItem.Checked Then
            ' The identifier is passed as a fixed eight-character hexadecimal string, not as a
            ' number. Changing the layout means changing this string.
            SetKbLayout("0000042C")
        End If

    End Sub

    ''' <summary>
    ''' Shows the Latin word list and puts it into the state that RichTextBox1_KeyDown depends on.
    ''' The order matters: the form is shown, focus goes back to the editor, the matching entry is
    ''' selected, SetFormIs3 runs, and only then is FormLatinegu raised.
    ''' </summary>
    Sub Panelshow()

        On Error Resume Next
        ' Show(Me) makes Form1 the owner, so the list stays in front of Form1 and closes and
        ' minimizes with it. Calling Show on a form that is already visible does not create a
        ' second copy.
        formlatince.Show(Me)
        FormLatinBashlan = True
        ' Showing the list form can take focus away from the editor, so focus is requested back on
        ' RichTextBox1. When focus does move, RichTextBox1_GotFocus runs and may switch the
        ' keyboard layout.
        RichTextBox1.Focus()

        ' FindString returns the index of the first item that starts with TextStr1, ignoring case,
        ' or -1 when none does. For example, with items "alma", "ana", "at" and TextStr1 = "an",
        ' the result is 1.
        Findint1 = formlatince.ListBox1.FindString(TextStr1)
        ' A result of -1 is a valid SelectedIndex and simply clears the selection, so a search
        ' that finds nothing leaves the list unselected instead of raising an error.
        formlatince.ListBox1.SelectedIndex = Findint1
        Call SetFormIs3()

        ' This is set last, so the keyboard handling in RichTextBox1_KeyDown starts only after
        ' SetFormIs3 has run.
        FormLatinegu = True
    End Sub
    ''' <summary>
    ''' Does for formerebce, RichTextBox2 and TextStr2 what Panelshow does for the Latin side.
    ''' Unlike Panelshow, it raises FormErebgu before calling SetFormIs32, so SetFormIs32 runs with
    ''' the flag already True.
    ''' </summary>
    Sub Panelshow2()

        On Error Resume Next
        formerebce.Show(Me)
        FormErebBashan = True
        ' Requests focus back on RichTextBox2 after the list form is shown, so typing continues in
        ' the Arabic-letter editor.
        RichTextBox2.Focus()


        ' Findint1 is the same form-level field that Panelshow writes, so whichever of the two ran
        ' last determines its value.
        Findint1 = formerebce.ListBox1.FindString(TextStr2)
        formerebce.ListBox1.SelectedIndex = Findint1

        FormErebgu = True

        SetFormIs32()

    End Sub

    ''' <summary>
    ''' Acts only while FormLatinegu is True. Otherwise every key goes to RichTextBox1 untouched.
    ''' The handler never sets e.Handled, so each key below is also processed by RichTextBox1
    ''' itself. KeyDown is raised before the key changes the text.
    ''' </summary>
    Private Sub RichTextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RichTextBox1.KeyDown
        On Error Resume Next
        If FormLatinegu Then
            Select Case e.KeyCode
                ' Ctrl+Down moves the list selection one row lower. On the last row, say index 4
                ' of 5 items, the new index 5 is out of range. ListBox throws, On Error Resume
                ' Next swallows it, and the selection stays at 4.
                Case Keys.Down
                    If e.Control Then
                        formlatince.ListBox1.SelectedIndex += 1
                    End If
                ' Ctrl+Up moves one row higher. From index 0 it goes to -1, which clears the
                ' selection. From -1 it tries -2, which throws, and the error is swallowed so
                ' nothing changes. Up or Down pressed without Ctrl match these cases and do
                ' nothing here, so they never reach Case Else.
                Case Keys.Up
                    If e.Control Then
                        formlatince.ListBox1.SelectedIndex -= 1
                    End If
                ' Space and Enter both call FormHiedIs3. FormLatinegu is not changed here.
                Case Keys.Space
                    Call FormHiedIs3()
                Case Keys.Enter
                    Call FormHiedIs3()
                ' The list is hidden and FormLatinegu cleared only when AutoHideList is False. In
                ' both cases the selection is reset to -1, so an open list that stays visible
                ' loses its highlighted entry.
                Case Keys.Escape
                    If AutoHideList = False Then
                        FormLatinegu = False
                        formlatince.Hide()
                    End If
                    formlatince.ListBox1.SelectedIndex = -1
                Case Else
                    ' Keys.A is 65. Only key codes below it call SetFormIs3, such as Back (8),
                    ' Delete (46), Left (37) or the digit keys (48 to 57). Space, Enter, Escape,
                    ' Up and Down are caught by the cases above. Letters (65 to 90) and
                    ' punctuation keys, whose codes are higher, do nothing here.
                    If e.KeyCode < Keys.A Then
                        Call SetFormIs3()
                    End If
            End Select
        End If
    End Sub

End Class
