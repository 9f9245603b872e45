Option Strict Off
Option Explicit On

Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CompanyDataTable
        Inherits Global.System.Data.TypedTableBase(Of CompanyRow)
        
        Private columnCompany_Rec_No As Global.System.Data.DataColumn
        
        Private columnCompanyVatnumber As Global.System.Data.DataColumn
        
        Private columnCompany_Logo As Global.System.Data.DataColumn
        
        Private columnCompanysifa As Global.System.Data.DataColumn
        
        Private columnCompanyname As Global.System.Data.DataColumn
        
        Private columnCompanyAddress As Global.System.Data.DataColumn
        
        Private columnCompanyCity As Global.System.Data.DataColumn
        
        Private columnCompanyState As Global.System.Data.DataColumn
        
        Private columnCompanyCountry As Global.System.Data.DataColumn
        
        Private columnCompanyPostBox As Global.System.Data.DataColumn
        
        Private columnCompanyPostCode As Global.System.Data.DataColumn
        
        Private columnCompanytel As Global.System.Data.DataColumn
        
        Private columnCompanymobile As Global.System.Data.DataColumn
        
        Private columnCompanyFax As Global.System.Data.DataColumn
        
        Private columnCompanyurl As Global.System.Data.DataColumn
        
        Private columnCompanymail As Global.System.Data.DataColumn
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnImage As Global.System.Data.DataColumn
        
        Private columnNorthColor As Global.System.Data.DataColumn
        
        Private columnSouthColor As Global.System.Data.DataColumn
        
        Private columnNorthBorderColor As Global.System.Data.DataColumn
        
        Private columnCenterBorderColor As Global.System.Data.DataColumn
        
        Private columnSouthBorderColor As Global.System.Data.DataColumn
        
        Private columnNorthTextColor As Global.System.Data.DataColumn
        
        Private columnCenterTextColor As Global.System.Data.DataColumn
        
        Private columnSouthTextColor As Global.System.Data.DataColumn
        
        Private columnNorthText As Global.System.Data.DataColumn
        
        Private columnNorthTextBold As Global.System.Data.DataColumn
        
        Private columnCenterText As Global.System.Data.DataColumn
        
        Private columnCenterTextBold As Global.System.Data.DataColumn
        
        Private columnSouthText As Global.System.Data.DataColumn
        
        Private columnSouthTextBold As Global.System.Data.DataColumn
        
        Private columntagyeed As Global.System.Data.DataColumn
        
        Private columntamded As Global.System.Data.DataColumn
        
        Private columntsgeel As Global.System.Data.DataColumn
        
        Private columntwkeel As Global.System.Data.DataColumn
        
        Private columntwkeel_letter As Global.System.Data.DataColumn
        
        Private columntsldRkm As Global.System.Data.DataColumn
        
        Private columnAyR_Eqrar As Global.System.Data.DataColumn
        
        Private columnC1 As Global.System.Data.DataColumn
        
        Private columnC2 As Global.System.Data.DataColumn
        
        Private columnC3 As Global.System.Data.DataColumn
        
        Private columnC4 As Global.System.Data.DataColumn
        
        Private columnC5 As Global.System.Data.DataColumn
        
        Private columnC6 As Global.System.Data.DataColumn
        
        Private columnC7 As Global.System.Data.DataColumn
        
        Private columnC8 As Global.System.Data.DataColumn
        
        Private columnC9 As Global.System.Data.DataColumn
        
        Private columnC10 As Global.System.Data.DataColumn
        
        Private columnC11 As Global.System.Data.DataColumn
        
        Private columnL1 As Global.System.Data.DataColumn
        
        Private columnL2 As Global.System.Data.DataColumn
        
        Private columnL3 As Global.System.Data.DataColumn
        
        Private columnL4 As Global.System.Data.DataColumn
        
        Private columnL5 As Global.System.Data.DataColumn
        
        Private columnL6 As Global.System.Data.DataColumn
        
        Private columnL7 As Global.System.Data.DataColumn
        
        Private columnL8 As Global.System.Data.DataColumn
        
        Private columnL9 As Global.System.Data.DataColumn
        
        Private columnL10 As Global.System.Data.DataColumn
        
        Private columneastslow As Global.System.Data.DataColumn
        
        Private columnwestslow As Global.System.Data.DataColumn
        
        Private columnktbsokoon As Global.System.Data.DataColumn
        
        Private columnLatinFont As Global.System.Data.DataColumn
        
        Private columnktbsokoonLatin As Global.System.Data.DataColumn
        
        Private columnArcFont As Global.System.Data.DataColumn
        
        Private columnFontsColor As Global.System.Data.DataColumn
        
        Private columnCommissionRentPer As Global.System.Data.DataColumn
        
        Private columnCommissionSalePer As Global.System.Data.DataColumn
        
        Private columnTaxExemptionPer As Global.System.Data.DataColumn
        
        Private columnNationalFund As Global.System.Data.DataColumn
        
        Private columnNationalFundAmount As Global.System.Data.DataColumn
        
        Private columnGherMaleenCulcutor As Global.System.Data.DataColumn
        
        Private columnMinimumAmounInsuranc As Global.System.Data.DataColumn
        
        Private columnMinimumAmounInsuranc2 As Global.System.Data.DataColumn
        
        Private columnMinimumAmounInsuranc3 As Global.System.Data.DataColumn
        
        Private columnMinimumAmounInsuranc4 As Global.System.Data.DataColumn
        
        Private columnCompany_Rec_No_Other As Global.System.Data.DataColumn
        
        Private columnBackup_Path As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCompany_Rec_No = MyBase.Columns("Company_Rec_No")
            Me.columnCompanyVatnumber = MyBase.Columns("CompanyVatnumber")
            Me.columnCompany_Logo = MyBase.Columns("Company_Logo")
            Me.columnCompanysifa = MyBase.Columns("Companysifa")
            Me.columnCompanyname = MyBase.Columns("Companyname")
            Me.columnCompanyAddress = MyBase.Columns("CompanyAddress")
            Me.columnCompanyCity = MyBase.Columns("CompanyCity")
            Me.columnCompanyState = MyBase.Columns("CompanyState")
            Me.columnCompanyCountry = MyBase.Columns("CompanyCountry")
            Me.columnCompanyPostBox = MyBase.Columns("CompanyPostBox")
            Me.columnCompanyPostCode = MyBase.Columns("CompanyPostCode")
            Me.columnCompanytel = MyBase.Columns("Companytel")
            Me.columnCompanymobile = MyBase.Columns("Companymobile")
            Me.columnCompanyFax = MyBase.Columns("CompanyFax")
            Me.columnCompanyurl = MyBase.Columns("Companyurl")
            Me.columnCompanymail = MyBase.Columns("Companymail")
            Me.columnId = MyBase.Columns("Id")
            Me.columnImage = MyBase.Columns("Image")
            Me.columnNorthColor = MyBase.Columns("NorthColor")
            Me.columnSouthColor = MyBase.Columns("SouthColor")
            Me.columnNorthBorderColor = MyBase.Columns("NorthBorderColor")
            Me.columnCenterBorderColor = MyBase.Columns("CenterBorderColor")
            Me.columnSouthBorderColor = MyBase.Columns("SouthBorderColor")
            Me.columnNorthTextColor = MyBase.Columns("NorthTextColor")
            Me.columnCenterTextColor = MyBase.Columns("CenterTextColor")
            Me.columnSouthTextColor = MyBase.Columns("SouthTextColor")
            Me.columnNorthText = MyBase.Columns("NorthText")
            Me.columnNorthTextBold = MyBase.Columns("NorthTextBold")
            Me.columnCenterText = MyBase.Columns("CenterText")
            Me.columnCenterTextBold = MyBase.Columns("CenterTextBold")
            Me.columnSouthText = MyBase.Columns("SouthText")
            Me.columnSouthTextBold = MyBase.Columns("SouthTextBold")
            Me.columntagyeed = MyBase.Columns("tagyeed")
            Me.columntamded = MyBase.Columns("tamded")
            Me.columntsgeel = MyBase.Columns("tsgeel")
            Me.columntwkeel = MyBase.Columns("twkeel")
            Me.columntwkeel_letter = MyBase.Columns("twkeel_letter")
            Me.columntsldRkm = MyBase.Columns("tsldRkm")
            Me.columnAyR_Eqrar = MyBase.Columns("AyR_Eqrar")
            Me.columnC1 = MyBase.Columns("C1")
            Me.columnC2 = MyBase.Columns("C2")
            Me.columnC3 = MyBase.Columns("C3")
            Me.columnC4 = MyBase.Columns("C4")
            Me.columnC5 = MyBase.Columns("C5")
            Me.columnC6 = MyBase.Columns("C6")
            Me.columnC7 = MyBase.Columns("C7")
            Me.columnC8 = MyBase.Columns("C8")
            Me.columnC9 = MyBase.Columns("C9")
            Me.columnC10 = MyBase.Columns("C10")
            Me.columnC11 = MyBase.Columns("C11")
            Me.columnL1 = MyBase.Columns("L1")
            Me.columnL2 = MyBase.Columns("L2")
            Me.columnL3 = MyBase.Columns("L3")
            Me.columnL4 = MyBase.Columns("L4")
            Me.columnL5 = MyBase.Columns("L5")
            Me.columnL6 = MyBase.Columns("L6")
            Me.columnL7 = MyBase.Columns("L7")
            Me.columnL8 = MyBase.Columns("L8")
            Me.columnL9 = MyBase.Columns("L9")
            Me.columnL10 = MyBase.Columns("L10")
            Me.columneastslow = MyBase.Columns("eastslow")
            Me.columnwestslow = MyBase.Columns("westslow")
            Me.columnktbsokoon = MyBase.Columns("ktbsokoon")
            Me.columnLatinFont = MyBase.Columns("LatinFont")
            Me.columnktbsokoonLatin = MyBase.Columns("ktbsokoonLatin")
            Me.columnArcFont = MyBase.Columns("ArcFont")
            Me.columnFontsColor = MyBase.Columns("FontsColor")
            Me.columnCommissionRentPer = MyBase.Columns("CommissionRentPer")
            Me.columnCommissionSalePer = MyBase.Columns("CommissionSalePer")
            Me.columnTaxExemptionPer = MyBase.Columns("TaxExemptionPer")
            Me.columnNationalFund = MyBase.Columns("NationalFund")
            Me.columnNationalFundAmount = MyBase.Columns("NationalFundAmount")
            Me.columnGherMaleenCulcutor = MyBase.Columns("GherMaleenCulcutor")
            Me.columnMinimumAmounInsuranc = MyBase.Columns("MinimumAmounInsuranc")
            Me.columnMinimumAmounInsuranc2 = MyBase.Columns("MinimumAmounInsuranc2")
            Me.columnMinimumAmounInsuranc3 = MyBase.Columns("MinimumAmounInsuranc3")
            Me.columnMinimumAmounInsuranc4 = MyBase.Columns("MinimumAmounInsuranc4")
            Me.columnCompany_Rec_No_Other = MyBase.Columns("Company_Rec_No_Other")
            Me.columnBackup_Path = MyBase.Columns("Backup_Path")
        End Sub
        
    End Class
    
End Class
