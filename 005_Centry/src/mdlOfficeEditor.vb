''' <summary>
''' Regenerates the office editor's field-definition file from a fixed XML string held in code. The
''' XML is a tree with one group under the root element. That group holds items and three
''' sub-groups. Each item carries display text, visibility, tooltip, DataType and Format attributes,
''' and each group carries Prefix and, for the sub-groups, InheritPrefix. Every call writes the same
''' content, so running it repeatedly leaves the same file in place.
''' </summary>
Module mdlOfficeEditor
    ''' <summary>
    ''' Writes the fixed field-definition document to
    ''' CommonApplicationData\GardaLix\ObdaBex\ODV\officeeditor.xml and replaces any file already
    ''' there. The caller is never told whether the write succeeded.
    ''' </summary>
    Public Sub UpgradeOfficeEditorXML()
        ' With On Error Resume Next, a failing statement is skipped and execution continues with
        ' the next one. A parse error in LoadXml still lets Save run, and a save failure, such as
        ' a missing ODV folder or no write permission, ends the sub with no file written and no
        ' error raised.
        On Error Resume Next

        ' Double quotes are doubled because this is a VB string literal. Any edit must keep the
        ' text well-formed XML, or LoadXml fails and the error is swallowed. Element names repeat
        ' only under different parents, for example Name appears both directly under Predmet and
        ' under DebtTransaction, and each group's Prefix applies to its subtree. The sub-groups
        ' Status and Debtpayment set InheritPrefix True with an empty Prefix, while
        ' DebtTransaction sets its own Prefix with InheritPrefix False.
        Dim xml As String = "<OdvjetnikData><Predmet Type=""Group"" Text=""Predmet"" Tooltip="""" Visible=""True"" Prefix=""CAS_""><Number Type=""Item"" Text=""Broj"" DataType=""C50"" Format="""" Visible=""True"" Tooltip=""""/><CaseId Type=""Item"" Text=""ID"" DataType=""C10"" Format="""" Visible=""True"" Tooltip=""""/><Midfnum Type=""Item"" Text=""Vezni broj"" DataType=""C10"" Format="""" Visible=""True"" Tooltip=""""/><Prdate Type=""Item"" Text=""Datum ispisa"" DataType=""D"" Format=""dd.MM.yyyy"" Visible=""True"" Tooltip=""""/><Takdate Type=""Item"" Text=""Datum preuzimanja"" DataType=""D"" Format=""dd.MM.yyyy"" Visible=""True"" Tooltip=""""/><Name Type=""Item"" Text=""Naziv osobe"" DataType=""C200"" Format="""" Visible=""True"" Tooltip=""""/><Address Type=""Item"" Text=""Adresa osobe"" DataType=""C200"" Format="""" Visible=""True"" Tooltip=""""/><Cityname Type=""Item"" Text=""Mjesto osobe"" DataType=""C200"" Format="""" Visible=""True"" Tooltip=""""/><Cityzip Type=""Item"" Text=""Pošta osobe"" DataType=""C200"" Format="""" Visible=""True"" Tooltip=""""/><Raddress Type=""Item"" Text=""Adresa stanovanja"" DataType=""C200"" Format="""" Visible=""True"" Tooltip=""""/><RCityname Type=""Item"" Text=""Mjesto stanovanja"" DataType=""C200"" Format="""" Visible=""True"" Tooltip=""""/><RCityzip Type=""Item"" Text=""Pošta stanovanja"" DataType=""C200"" Format="""" Visible=""True"" Tooltip=""""/><Sernum Type=""Item"" Text=""OIB dužnika"" DataType=""C200"" Format="""" Visible=""True"" Tooltip=""""/><Status Type=""Group"" Text=""Status i podstatus"" Tooltip="""" Visible=""True"" Prefix="""" InheritPrefix=""True""><StatDat Type=""Item"" Text=""Datum statusa"" DataType=""D"" Format=""dd.MM.yyyy"" Visible=""True"" Tooltip=""""/><StatName Type=""Item"" Text=""Status"" DataType=""C200"" Format="""" Visible=""True"" Tooltip=""""/><SStatDat Type=""Item"" Text=""Datum podstatusa"" DataType=""D"" Format=""dd.MM.yyyy"" Visible=""True"" Tooltip=""""/><SStatName Type=""Item"" Text=""Podstatus"" DataType=""C200"" Format="""" Visible=""True"" Tooltip=""""/></Status><Debtpayment Type=""Group"" Text=""Dug i plaćanje"" Tooltip="""" Visible=""True"" Prefix="""" InheritPrefix=""True""><Debttot Type=""Item"" Text=""Ukupni dug"" DataType=""N12,2"" Format=""#.##0,00"" Visible=""True"" Tooltip=""""/><Debtmain Type=""Item"" Text=""Ukupna glavnica"" DataType=""N12,2"" Format=""#.##0,00"" Visible=""True"" Tooltip=""""/><Debtint Type=""Item"" Text=""Ukupna kamata"" DataType=""N12,2"" Format=""#.##0,00"" Visible=""True"" Tooltip=""""/><Paytot Type=""Item"" Text=""Ukupna uplata"" DataType=""N12,2"" Format=""#.##0,00"" Visible=""True"" Tooltip=""""/><Paymain Type=""Item"" Text=""Uplaćena glavnica"" DataType=""N12,2"" Format=""#.##0,00"" Visible=""True"" Tooltip=""""/><Payint Type=""Item"" Text=""Uplaćena kamata"" DataType=""N12,2"" Format=""#.##0,00"" Visible=""True"" Tooltip=""""/><Balance Type=""Item"" Text=""Saldo"" DataType=""N12,2"" Format=""#.##0,00"" Visible=""True"" Tooltip=""""/></Debtpayment><DebtTransaction Type=""Group"" Text=""Stavke duga"" Tooltip="""" Visible=""True"" Prefix=""CTR"" InheritPrefix=""False""><Pos Type=""Item"" Text=""Redni broj"" DataType=""C10"" Format="""" Visible=""True"" Tooltip=""""/><Trandate Type=""Item"" Text=""Dug datum"" DataType=""D"" Format=""dd.MM.yyyy"" Visible=""True"" Tooltip=""""/><Valdate Type=""Item"" Text=""Dug dospijeće"" DataType=""D"" Format=""dd.MM.yyyy"" Visible=""True"" Tooltip=""""/><Intdate Type=""Item"" Text=""Dug datum kamate"" DataType=""D"" Format=""dd.MM.yyyy"" Visible=""True"" Tooltip=""""/><Intcalc Type=""Item"" Text=""Kamata se obračunava"" DataType=""C50"" Format="""" Visible=""True"" Tooltip=""""/><Amount Type=""Item"" Text=""Iznos"" DataType=""N12,2"" Format=""#.##0,00"" Visible=""True"" Tooltip=""""/><Name Type=""Item"" Text=""Naziv duga"" DataType=""C200"" Format="""" Visible=""True"" Tooltip=""""/><Trantype Type=""Item"" Text=""Vrsta transakcije"" DataType=""C50"" Format="""" Visible=""True"" Tooltip=""""/><Curcode Type=""Item"" Text=""Šifra valute"" DataType=""C50"" Format="""" Visible=""True"" Tooltip=""""/><Curname Type=""Item"" Text=""Naziv valute"" DataType=""C200"" Format="""" Visible=""True"" Tooltip=""""/><Payrefn Type=""Item"" Text=""Poziv na broj"" DataType=""C50"" Format="""" Visible=""True"" Tooltip=""""/><Paymodel Type=""Item"" Text=""Model plaćanja"" DataType=""C50"" Format="""" Visible=""True"" Tooltip=""""/><Payiban Type=""Item"" Text=""IBAN plaćanja"" DataType=""C50"" Format="""" Visible=""True"" Tooltip=""""/><Payentity Type=""Item"" Text=""Entitet plaćanja"" DataType=""C200"" Format="""" Visible=""True"" Tooltip=""""/><Totamount Type=""Item"" Text=""Ukupan dug"" DataType=""N12,2"" Format=""#.##0,00"" Visible=""True"" Tooltip=""""/></DebtTransaction></Predmet></OdvjetnikData>"

        ' CommonApplicationData is the machine-wide application data folder shared by all users,
        ' so the file written here is the same for every user on the machine.
        Dim PathDir As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)

        ' The path is built one folder at a time with Path.Combine. None of these folders is
        ' created here, so they must already exist for Save to succeed.
        PathDir = System.IO.Path.Combine(PathDir, "GardaLix")

        PathDir = System.IO.Path.Combine(PathDir, "ObdaBex")

        PathDir = System.IO.Path.Combine(PathDir, "ODV")

        ' The string is parsed before anything is written, so malformed XML is caught before the
        ' file on disk is touched.
        Dim xmlDoc As New Xml.XmlDocument
        xmlDoc.LoadXml(xml)
        ' Save re-serialises the parsed document, so the file's layout comes from XmlDocument
        ' rather than from the literal. The name is joined with a Windows backslash, and an
        ' existing file at that path is overwritten.
        xmlDoc.Save(PathDir & "\officeeditor.xml")
    End Sub
End Module
