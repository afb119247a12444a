' The report classes that Visual Studio generated from the .rpt layouts (the layouts are not in
' the first commit): one for each report the program makes, directly or through its Cached*
' component. Each names its layout, as the generated classes do; the Crystal Reports stand-in
' (stubs/CrystalDecisions) shows what the program gives the report.

Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Each class here subclasses ReportClass and adds exactly one member, a read-only ResourceName
''' that returns a fixed string made of its own class name followed by ".rpt", in the same letter
''' case. None of the classes holds a field or declares a constructor, so every instance of one
''' class gives the same name. The string is written out as a literal rather than taken from the
''' type, so a layout name and its class name stay equal only while both are edited together.
''' Choosing a different layout means choosing a different class, because no instance carries a
''' setting that switches between layouts.
''' </summary>
Public Class CrystalReport1
    Inherits ReportClass

    ''' <summary>
    ''' ResourceName is declared Overrides, so code that holds this object through a ReportClass
    ''' variable still gets this class's name. The property has only a Get, so nothing outside the
    ''' class can point an instance at another layout.
    ''' </summary>
    Public Overrides ReadOnly Property ResourceName() As String
        Get
            ' The name is a plain literal and is not built from the type, so renaming
            ' CrystalReport1 leaves this string unchanged. The class name and its layout name
            ' would then differ until someone edits the literal by hand.
            Return "CrystalReport1.rpt"
        End Get
    End Property
End Class

''' <summary>
''' The class name and its literal both begin with rpn, not the rpt that most classes here use. A
''' search for rpt-prefixed layouts therefore skips this class and the eight other rpn classes that
''' come after it.
''' </summary>
Public Class rpnNamuna9k1
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            ' Worked case: the class name rpnNamuna9k1 plus ".rpt" gives "rpnNamuna9k1.rpt". Every
            ' class in this file keeps this exact character-for-character match between its class
            ' name and its literal.
            Return "rpnNamuna9k1.rpt"
        End Get
    End Property
End Class

''' <summary>
''' Variants of one stem, such as this class and rpnNamuna9k1, are separate classes with separate
''' literals. Picking a variant means creating a different class, because no code here chooses
''' between them.
''' </summary>
Public Class rpnNamuna9k1Hindi
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rpnNamuna9k1Hindi.rpt"
        End Get
    End Property
End Class

Public Class rpnNamuna9k1Sut
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rpnNamuna9k1Sut.rpt"
        End Get
    End Property
End Class

''' <summary>
''' This name lacks the digit 1 that rpnNamuna9k1Hindi has, and the two literals differ by that
''' single character. When a class is copied to make a new variant, both the class name and the
''' literal have to be checked.
''' </summary>
Public Class rpnNamuna9kHindi
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rpnNamuna9kHindi.rpt"
        End Get
    End Property
End Class

Public Class rpnNamuna9kNewVisheshPani
    Inherits ReportClass

    ''' <summary>
    ''' The Get has no branches and reads no fields, so it returns the same string on every call and
    ''' from every instance. Creating the object does nothing beyond what ReportClass itself does.
    ''' </summary>
    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rpnNamuna9kNewVisheshPani.rpt"
        End Get
    End Property
End Class

''' <summary>
''' This name is rpnNamuna9kNewVisheshPani with a suffix added. Both layouts exist side by side, and
''' nothing in either class refers to the other.
''' </summary>
Public Class rpnNamuna9kNewVisheshPaniWoSafai
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rpnNamuna9kNewVisheshPaniWoSafai.rpt"
        End Get
    End Property
End Class

Public Class rpnNamuna9kParola
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rpnNamuna9kParola.rpt"
        End Get
    End Property
End Class

Public Class rpnNamuna9kParolaSafai
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rpnNamuna9kParolaSafai.rpt"
        End Get
    End Property
End Class

''' <summary>
''' This class closes the run of rpn names. Every class from here to the end begins with rpt or Rpt.
''' </summary>
Public Class rpnNamuna9kSut
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rpnNamuna9kSut.rpt"
        End Get
    End Property
End Class

Public Class rptDakhlaRegister
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptDakhlaRegister.rpt"
        End Get
    End Property
End Class

''' <summary>
''' The letter case of the literal follows the class name exactly: a capital R here, but a small r
''' in rptFerfar below. Keep that case when the string is copied anywhere else.
''' </summary>
Public Class RptFerakarni
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "RptFerakarni.rpt"
        End Get
    End Property
End Class

Public Class RptFerakarniD
    Inherits ReportClass

    ''' <summary>
    ''' This differs from RptFerakarni only by the trailing D. As a result, the two file names
    ''' differ by one character before the extension.
    ''' </summary>
    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "RptFerakarniD.rpt"
        End Get
    End Property
End Class

Public Class rptFerfar
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptFerfar.rpt"
        End Get
    End Property
End Class

Public Class rptFerfarRegistar
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptFerfarRegistar.rpt"
        End Get
    End Property
End Class

''' <summary>
''' The trailing digit is part of the fixed literal, not an index that the code computes.
''' rptFerfarRegistar and rptFerfarRegistar1 are two unrelated classes as far as this code is
''' concerned.
''' </summary>
Public Class rptFerfarRegistar1
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptFerfarRegistar1.rpt"
        End Get
    End Property
End Class

''' <summary>
''' Four classes share the rptGoshwara stem, and each one returns its own full name. None of them
''' resolves to a layout shared with another.
''' </summary>
Public Class rptGoshwara
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptGoshwara.rpt"
        End Get
    End Property
End Class

Public Class rptGoshwaraAkotVishesh
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptGoshwaraAkotVishesh.rpt"
        End Get
    End Property
End Class

Public Class rptGoshwaraHindi
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptGoshwaraHindi.rpt"
        End Get
    End Property
End Class

Public Class rptGoshwaraVisheshPanikar
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptGoshwaraVisheshPanikar.rpt"
        End Get
    End Property
End Class

''' <summary>
''' Six classes start with rptIndex or RptIndex. Visual Basic identifiers ignore letter case, so a
''' new class here cannot differ from an existing one by case alone, even though literals are
''' compared character by character.
''' </summary>
Public Class rptIndex
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptIndex.rpt"
        End Get
    End Property
End Class

Public Class rptIndex1Hindi
    Inherits ReportClass

    ''' <summary>
    ''' This literal and the one in rptIndexHindi below differ only by the digit 1 after Index. That
    ''' makes it easy to return the wrong file when copying one class to make another.
    ''' </summary>
    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptIndex1Hindi.rpt"
        End Get
    End Property
End Class

Public Class rptIndexAkot
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptIndexAkot.rpt"
        End Get
    End Property
End Class

Public Class rptIndexHindi
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptIndexHindi.rpt"
        End Get
    End Property
End Class

''' <summary>
''' The capital R is kept in the literal as well, so the file name is "RptIndexNew.rpt" and not
''' "rptIndexNew.rpt".
''' </summary>
Public Class RptIndexNew
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "RptIndexNew.rpt"
        End Get
    End Property
End Class

Public Class rptIndexWide
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptIndexWide.rpt"
        End Get
    End Property
End Class

''' <summary>
''' This is not the birth certificate, which is rptJanmDakhla in the birth and death certificate
''' file. This class names a separate layout of its own.
''' </summary>
Public Class rptJanmRegister
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptJanmRegister.rpt"
        End Get
    End Property
End Class

Public Class rptJawakReg
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptJawakReg.rpt"
        End Get
    End Property
End Class

Public Class rptMagniLekh
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptMagniLekh.rpt"
        End Get
    End Property
End Class

''' <summary>
''' Three rptNamuna10Pavti classes follow, along with two classes that start with RptNamuna10. Each
''' literal keeps the prefix case of its own class.
''' </summary>
Public Class rptNamuna10Pavti
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamuna10Pavti.rpt"
        End Get
    End Property
End Class

Public Class rptNamuna10PavtiHindi
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamuna10PavtiHindi.rpt"
        End Get
    End Property
End Class

Public Class rptNamuna10PavtiPani
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamuna10PavtiPani.rpt"
        End Get
    End Property
End Class

Public Class RptNamuna10Receipt
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "RptNamuna10Receipt.rpt"
        End Get
    End Property
End Class

Public Class RptNamuna10Statement
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "RptNamuna10Statement.rpt"
        End Get
    End Property
End Class

Public Class rptNamuna7PAvti
    Inherits ReportClass

    ''' <summary>
    ''' The literal keeps the capital A in PAvti, unlike the Pavti spelling in the Namuna10 classes
    ''' above. The two spellings are different strings.
    ''' </summary>
    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamuna7PAvti.rpt"
        End Get
    End Property
End Class

Public Class RptNamuna7Statement
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "RptNamuna7Statement.rpt"
        End Get
    End Property
End Class

''' <summary>
''' rptNamuna9 is a prefix of many class names below. Each of those is a separate class that returns
''' its full name, and nothing here selects among them by prefix.
''' </summary>
Public Class rptNamuna9
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamuna9.rpt"
        End Get
    End Property
End Class

Public Class rptNamuna9Gen
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamuna9Gen.rpt"
        End Get
    End Property
End Class

Public Class rptNamuna9GenParola
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamuna9GenParola.rpt"
        End Get
    End Property
End Class

Public Class rptNamuna9GenPG2VisheshPani
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamuna9GenPG2VisheshPani.rpt"
        End Get
    End Property
End Class

Public Class rptNamuna9Hindi
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamuna9Hindi.rpt"
        End Get
    End Property
End Class

Public Class rptNamuna9K1Thete
    Inherits ReportClass

    ''' <summary>
    ''' This name has a capital K after Namuna9, while the rpn classes at the top use a small k. The
    ''' literal keeps this class's own spelling.
    ''' </summary>
    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamuna9K1Thete.rpt"
        End Get
    End Property
End Class

Public Class rptNamuna9Page2
    Inherits ReportClass

    ''' <summary>
    ''' Page2, PG2 and Gen9Page2 all appear in names in this file. They are distinct literals, so
    ''' each spelling names a different file.
    ''' </summary>
    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamuna9Page2.rpt"
        End Get
    End Property
End Class

Public Class rptNamuna9Pani
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamuna9Pani.rpt"
        End Get
    End Property
End Class

Public Class rptNamuna9PaniP2_Original
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamuna9PaniP2_Original.rpt"
        End Get
    End Property
End Class

Public Class rptNamuna9PaniParola
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamuna9PaniParola.rpt"
        End Get
    End Property
End Class

Public Class rptNamuna9ParolaWithSafaikar
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamuna9ParolaWithSafaikar.rpt"
        End Get
    End Property
End Class

Public Class rptNamuna9ParolaZuller
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamuna9ParolaZuller.rpt"
        End Get
    End Property
End Class

''' <summary>
''' The PG2 classes, this one and the two VisheshPani ones, each return their own literal. The code
''' forms no page pairing with any Namuna9 class.
''' </summary>
Public Class rptNamuna9PG2Safai
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamuna9PG2Safai.rpt"
        End Get
    End Property
End Class

Public Class rptNamuna9PG2VisheshPani
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamuna9PG2VisheshPani.rpt"
        End Get
    End Property
End Class

Public Class rptNamuna9VasuliGenVishesh
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamuna9VasuliGenVishesh.rpt"
        End Get
    End Property
End Class

''' <summary>
''' rptNamuna9VasuliVisheshPaniSafai below has this same stem with Safai added. Each of the two
''' classes still names only its own layout.
''' </summary>
Public Class rptNamuna9VasuliVisheshPani
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamuna9VasuliVisheshPani.rpt"
        End Get
    End Property
End Class

Public Class rptNamuna9VasuliVisheshPaniSafai
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamuna9VasuliVisheshPaniSafai.rpt"
        End Get
    End Property
End Class

Public Class rptNamuna9Zuller
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamuna9Zuller.rpt"
        End Get
    End Property
End Class

Public Class rptNamuna9_old
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamuna9_old.rpt"
        End Get
    End Property
End Class

Public Class rptNamunaGen9Page2
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNamunaGen9Page2.rpt"
        End Get
    End Property
End Class

Public Class rptNiradhar
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNiradhar.rpt"
        End Get
    End Property
End Class

Public Class rptNoDues
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNoDues.rpt"
        End Get
    End Property
End Class

Public Class rptReceipt
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptReceipt.rpt"
        End Get
    End Property
End Class

Public Class rptRep1
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptRep1.rpt"
        End Get
    End Property
End Class

''' <summary>
''' This class opens a run of sixteen classes that start RptSummery with a capital R. They are
''' followed by eight that start rptSummery with a small r, and each one keeps its case in its
''' literal.
''' </summary>
Public Class RptSummery
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "RptSummery.rpt"
        End Get
    End Property
End Class

Public Class RptSummeryNew
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "RptSummeryNew.rpt"
        End Get
    End Property
End Class

Public Class RptSummeryNew2023
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "RptSummeryNew2023.rpt"
        End Get
    End Property
End Class

Public Class RptSummeryNewPart1
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "RptSummeryNewPart1.rpt"
        End Get
    End Property
End Class

Public Class RptSummeryNewReg
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "RptSummeryNewReg.rpt"
        End Get
    End Property
End Class

Public Class RptSummeryNewReg1
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "RptSummeryNewReg1.rpt"
        End Get
    End Property
End Class

Public Class RptSummeryNewReg1VisheshPani
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "RptSummeryNewReg1VisheshPani.rpt"
        End Get
    End Property
End Class

''' <summary>
''' The Reg4, Reg5 and Reg6 classes come in Part1 and Part2 pairs, and each half names its own
''' layout. The code does not tie a pair together, so a caller that wants both halves has to create
''' both classes.
''' </summary>
Public Class RptSummeryNewReg4Part1
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "RptSummeryNewReg4Part1.rpt"
        End Get
    End Property
End Class

Public Class RptSummeryNewReg4Part2
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "RptSummeryNewReg4Part2.rpt"
        End Get
    End Property
End Class

Public Class RptSummeryNewReg5Part1
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "RptSummeryNewReg5Part1.rpt"
        End Get
    End Property
End Class

Public Class RptSummeryNewReg5Part2
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "RptSummeryNewReg5Part2.rpt"
        End Get
    End Property
End Class

Public Class RptSummeryNewReg6Part1
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "RptSummeryNewReg6Part1.rpt"
        End Get
    End Property
End Class

Public Class RptSummeryNewReg6Part2
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "RptSummeryNewReg6Part2.rpt"
        End Get
    End Property
End Class

Public Class RptSummeryNewVisheshPani
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "RptSummeryNewVisheshPani.rpt"
        End Get
    End Property
End Class

''' <summary>
''' The Color suffix is just more characters in the fixed literal. Nothing in this class reads or
''' sets any other property.
''' </summary>
Public Class RptSummeryNewVisheshPaniColor
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "RptSummeryNewVisheshPaniColor.rpt"
        End Get
    End Property
End Class

Public Class RptSummeryNew___Bkp
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "RptSummeryNew___Bkp.rpt"
        End Get
    End Property
End Class

Public Class rptSummeryReport
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptSummeryReport.rpt"
        End Get
    End Property
End Class

Public Class rptSummeryReport1
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptSummeryReport1.rpt"
        End Get
    End Property
End Class

Public Class rptSummeryReport1VisheshPani
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptSummeryReport1VisheshPani.rpt"
        End Get
    End Property
End Class

''' <summary>
''' The underscore is part of both the class name and the literal, so the file name is
''' "rptSummeryReport1_1.rpt".
''' </summary>
Public Class rptSummeryReport1_1
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptSummeryReport1_1.rpt"
        End Get
    End Property
End Class

''' <summary>
''' Two rptSummeryReportNandurbar classes follow, and they differ only by the trailing 1. Each
''' returns its own name.
''' </summary>
Public Class rptSummeryReportNandurbar
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptSummeryReportNandurbar.rpt"
        End Get
    End Property
End Class

Public Class rptSummeryReportNandurbar1
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptSummeryReportNandurbar1.rpt"
        End Get
    End Property
End Class

Public Class rptSummeryReportVisheshPanikar
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptSummeryReportVisheshPanikar.rpt"
        End Get
    End Property
End Class

Public Class rptSummeryTest
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptSummeryTest.rpt"
        End Get
    End Property
End Class

Public Class rptTax
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptTax.rpt"
        End Get
    End Property
End Class

Public Class rptTest
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptTest.rpt"
        End Get
    End Property
End Class

Public Class rptTesting
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptTesting.rpt"
        End Get
    End Property
End Class

''' <summary>
''' Like every class here, this class only supplies a layout name. Whatever data the report shows
''' comes from outside this class.
''' </summary>
Public Class rptToiletDakhla
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptToiletDakhla.rpt"
        End Get
    End Property
End Class

Public Class rptVartnuk
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptVartnuk.rpt"
        End Get
    End Property
End Class

Public Class rptVivahNondani
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptVivahNondani.rpt"
        End Get
    End Property
End Class

Public Class rptWidow
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptWidow.rpt"
        End Get
    End Property
End Class

''' <summary>
''' Each class from here to the end follows the same pattern of one read-only name with no other
''' members. Adding a new certificate layout takes one more class in this same form.
''' </summary>
Public Class rptRahiwashi
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptRahiwashi.rpt"
        End Get
    End Property
End Class

''' <summary>
''' Its stem matches tblDaridrya and the "Daridrya" report mode that frmDaridryaDakhla passes to its
''' base class. This string is a separate literal, so renaming one of them does not rename the
''' others.
''' </summary>
Public Class rptDaridrya
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptDaridrya.rpt"
        End Get
    End Property
End Class

Public Class rptElectrictMeter
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptElectrictMeter.rpt"
        End Get
    End Property
End Class

Public Class rptNoLabh
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptNoLabh.rpt"
        End Get
    End Property
End Class

''' <summary>
''' The name is returned as written, with no check that a matching layout exists. A misspelt literal
''' still compiles without error.
''' </summary>
Public Class rptLivingCert
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptLivingCert.rpt"
        End Get
    End Property
End Class

''' <summary>
''' rptJanmAnu and rptJanmRegister both share the Janm stem with rptJanmDakhla, but each names a
''' different file.
''' </summary>
Public Class rptJanmAnu
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptJanmAnu.rpt"
        End Get
    End Property
End Class

''' <summary>
''' Its stem matches tblBerojgar and the "Berojgar" report mode that frmBerojgar passes to its base
''' class. Keeping these spellings in step has to be done by hand, since nothing in this class
''' refers to them.
''' </summary>
Public Class rptBerojgar
    Inherits ReportClass

    Public Overrides ReadOnly Property ResourceName() As String
        Get
            Return "rptBerojgar.rpt"
        End Get
    End Property
End Class
