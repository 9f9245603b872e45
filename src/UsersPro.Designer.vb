Partial Class UsersPro
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Me.components = New System.ComponentModel.Container()
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الاصدار الحالي")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ترقية الإصدار")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("التفرعات", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5})
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("اضافة دفعات المستأجرين الأرضية")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("اضافة دفعات المستأجرين السكنية")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 1")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("المعاملات", New System.Windows.Forms.TreeNode() {TreeNode7, TreeNode8, TreeNode9, TreeNode10, TreeNode11, TreeNode12})
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("اضافة دفعات المستأجرين الأرضية")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("اضافة دفعات المستأجرين السكنية")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 1")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("المعاملات", New System.Windows.Forms.TreeNode() {TreeNode14, TreeNode15, TreeNode16, TreeNode17, TreeNode18, TreeNode19})
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("اضافة دفعات المستأجرين الأرضية")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("اضافة دفعات المستأجرين السكنية")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 1")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("المعاملات", New System.Windows.Forms.TreeNode() {TreeNode21, TreeNode22, TreeNode23, TreeNode24, TreeNode25, TreeNode26})
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("اضافة دفعات المستأجرين الأرضية")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("اضافة دفعات المستأجرين السكنية")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 1")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("المعاملات", New System.Windows.Forms.TreeNode() {TreeNode28, TreeNode29, TreeNode30, TreeNode31, TreeNode32, TreeNode33})
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("اضافة دفعات المستأجرين الأرضية")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("اضافة دفعات المستأجرين السكنية")
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 2")
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("التقارير", New System.Windows.Forms.TreeNode() {TreeNode35, TreeNode36, TreeNode37, TreeNode38, TreeNode39, TreeNode40})
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الاصدار الحالي")
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ترقية الإصدار")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 2")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("التقارير", New System.Windows.Forms.TreeNode() {TreeNode42, TreeNode43, TreeNode44, TreeNode45, TreeNode46, TreeNode47})
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الاصدار الحالي")
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ترقية الإصدار")
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 2")
        Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("التقارير", New System.Windows.Forms.TreeNode() {TreeNode49, TreeNode50, TreeNode51, TreeNode52, TreeNode53, TreeNode54})
        Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode58 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode59 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الاصدار الحالي")
        Dim TreeNode60 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ترقية الإصدار")
        Dim TreeNode61 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 2")
        Dim TreeNode62 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("مينيوهات", New System.Windows.Forms.TreeNode() {TreeNode56, TreeNode57, TreeNode58, TreeNode59, TreeNode60, TreeNode61})
        Dim TreeNode63 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode64 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode65 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 3")
        Dim TreeNode66 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الاصدار الحالي")
        Dim TreeNode67 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ترقية الإصدار")
        Dim TreeNode68 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 2")
        Dim TreeNode69 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("مينيوهات", New System.Windows.Forms.TreeNode() {TreeNode63, TreeNode64, TreeNode65, TreeNode66, TreeNode67, TreeNode68})
        Dim TreeNode70 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode71 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode72 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode73 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الاصدار الحالي")
        Dim TreeNode74 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ترقية الإصدار")
        Dim TreeNode75 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 2")
        Dim TreeNode76 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("مستخدمين", New System.Windows.Forms.TreeNode() {TreeNode70, TreeNode71, TreeNode72, TreeNode73, TreeNode74, TreeNode75})
        Dim TreeNode77 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode78 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode79 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode80 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الاصدار الحالي")
        Dim TreeNode81 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ترقية الإصدار")
        Dim TreeNode82 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 2")
        Dim TreeNode83 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("بيانات", New System.Windows.Forms.TreeNode() {TreeNode77, TreeNode78, TreeNode79, TreeNode80, TreeNode81, TreeNode82})
        Dim TreeNode84 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode85 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode86 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode87 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الاصدار الحالي")
        Dim TreeNode88 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ترقية الإصدار")
        Dim TreeNode89 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 2")
        Dim TreeNode90 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("بيانات", New System.Windows.Forms.TreeNode() {TreeNode84, TreeNode85, TreeNode86, TreeNode87, TreeNode88, TreeNode89})
        Dim TreeNode91 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode92 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode93 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode94 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الاصدار الحالي")
        Dim TreeNode95 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ترقية الإصدار")
        Dim TreeNode96 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 2")
        Dim TreeNode97 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("بيانات", New System.Windows.Forms.TreeNode() {TreeNode91, TreeNode92, TreeNode93, TreeNode94, TreeNode95, TreeNode96})
        Dim TreeNode98 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode99 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode100 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode101 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الاصدار الحالي")
        Dim TreeNode102 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ترقية الإصدار")
        Dim TreeNode103 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 2")
        Dim TreeNode104 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("معلومات", New System.Windows.Forms.TreeNode() {TreeNode98, TreeNode99, TreeNode100, TreeNode101, TreeNode102, TreeNode103})
        Dim TreeNode105 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode106 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode107 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode108 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الاصدار الحالي")
        Dim TreeNode109 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ترقية الإصدار")
        Dim TreeNode110 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 2")
        Dim TreeNode111 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("حول", New System.Windows.Forms.TreeNode() {TreeNode105, TreeNode106, TreeNode107, TreeNode108, TreeNode109, TreeNode110})
        Dim TreeNode112 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode113 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode114 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode115 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الاصدار الحالي")
        Dim TreeNode116 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ترقية الإصدار")
        Dim TreeNode117 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 2")
        Dim TreeNode118 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ضبط الإعدادات", New System.Windows.Forms.TreeNode() {TreeNode112, TreeNode113, TreeNode114, TreeNode115, TreeNode116, TreeNode117})
        Dim TreeNode119 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode120 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 5")
        Dim TreeNode121 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode122 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الاصدار الحالي")
        Dim TreeNode123 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 1")
        Dim TreeNode124 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 4")
        Dim TreeNode125 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("اضافة فاتورة كهرباء أرضية", New System.Windows.Forms.TreeNode() {TreeNode119, TreeNode120, TreeNode121, TreeNode122, TreeNode123, TreeNode124})
        Dim TreeNode126 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode127 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode128 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode129 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الاصدار الحالي")
        Dim TreeNode130 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ترقية الإصدار")
        Dim TreeNode131 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 1")
        Dim TreeNode132 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("اضافة فاتورة كهرباء سكنية", New System.Windows.Forms.TreeNode() {TreeNode126, TreeNode127, TreeNode128, TreeNode129, TreeNode130, TreeNode131})
        Dim TreeNode133 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode134 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode135 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode136 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الاصدار الحالي")
        Dim TreeNode137 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ترقية الإصدار")
        Dim TreeNode138 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 1")
        Dim TreeNode139 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("اضافة فاتورة صيانة أرضية", New System.Windows.Forms.TreeNode() {TreeNode133, TreeNode134, TreeNode135, TreeNode136, TreeNode137, TreeNode138})
        Dim TreeNode140 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode141 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode142 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode143 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الاصدار الحالي")
        Dim TreeNode144 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ترقية الإصدار")
        Dim TreeNode145 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 1")
        Dim TreeNode146 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("اضافة فاتورة صيانة سكنية", New System.Windows.Forms.TreeNode() {TreeNode140, TreeNode141, TreeNode142, TreeNode143, TreeNode144, TreeNode145})
        Dim TreeNode147 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode148 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode149 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode150 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الاصدار الحالي")
        Dim TreeNode151 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ترقية الإصدار")
        Dim TreeNode152 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 2")
        Dim TreeNode153 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 7")
        Dim TreeNode154 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("اضافة مصروفات اخرى", New System.Windows.Forms.TreeNode() {TreeNode147, TreeNode148, TreeNode149, TreeNode150, TreeNode151, TreeNode152, TreeNode153})
        Dim TreeNode155 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode156 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode157 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode158 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الاصدار الحالي")
        Dim TreeNode159 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ترقية الإصدار")
        Dim TreeNode160 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 1")
        Dim TreeNode161 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("تقارير أرضية", New System.Windows.Forms.TreeNode() {TreeNode155, TreeNode156, TreeNode157, TreeNode158, TreeNode159, TreeNode160})
        Dim TreeNode162 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode163 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode164 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode165 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الاصدار الحالي")
        Dim TreeNode166 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ترقية الإصدار")
        Dim TreeNode167 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 1")
        Dim TreeNode168 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("تقارير", New System.Windows.Forms.TreeNode() {TreeNode162, TreeNode163, TreeNode164, TreeNode165, TreeNode166, TreeNode167})
        Dim TreeNode169 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode170 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode171 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الاصدار الحالي")
        Dim TreeNode172 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 6")
        Dim TreeNode173 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("مصروفات اخرى", New System.Windows.Forms.TreeNode() {TreeNode169, TreeNode170, TreeNode171, TreeNode172})
        Dim TreeNode174 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode175 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode176 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode177 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الاصدار الحالي")
        Dim TreeNode178 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("مينيوهات ارضية", New System.Windows.Forms.TreeNode() {TreeNode174, TreeNode175, TreeNode176, TreeNode177})
        Dim TreeNode179 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode180 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الشاشة الرئيسية")
        Dim TreeNode181 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode182 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الاصدار الحالي")
        Dim TreeNode183 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("مينيوهات سكنية", New System.Windows.Forms.TreeNode() {TreeNode179, TreeNode180, TreeNode181, TreeNode182})
        Dim TreeNode184 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode185 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 8")
        Dim TreeNode186 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 1")
        Dim TreeNode187 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 9")
        Dim TreeNode188 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("اضافة صلاحيات الوصول", New System.Windows.Forms.TreeNode() {TreeNode184, TreeNode185, TreeNode186, TreeNode187})
        Dim TreeNode189 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode190 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode191 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الاصدار الحالي")
        Dim TreeNode192 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("صلاحية 1")
        Dim TreeNode193 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ملاك", New System.Windows.Forms.TreeNode() {TreeNode189, TreeNode190, TreeNode191, TreeNode192})
        Dim TreeNode194 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode195 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("مستأجر أرضي", New System.Windows.Forms.TreeNode() {TreeNode194})
        Dim TreeNode196 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode197 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("مستأجر سكني", New System.Windows.Forms.TreeNode() {TreeNode196})
        Dim TreeNode198 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode199 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الأدوات")
        Dim TreeNode200 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("المالكين", New System.Windows.Forms.TreeNode() {TreeNode198, TreeNode199})
        Dim TreeNode201 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode202 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("قاعدة بيانات MDB", New System.Windows.Forms.TreeNode() {TreeNode201})
        Dim TreeNode203 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode204 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإصدار", New System.Windows.Forms.TreeNode() {TreeNode203})
        Dim TreeNode205 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode206 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("مالكين لا يوجد", New System.Windows.Forms.TreeNode() {TreeNode205})
        Dim TreeNode207 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("الإعدادات")
        Dim TreeNode208 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ملف", New System.Windows.Forms.TreeNode() {TreeNode207})
        Dim TreeNode209 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("المعاملات", New System.Windows.Forms.TreeNode() {TreeNode6, TreeNode13, TreeNode20, TreeNode27, TreeNode34, TreeNode41, TreeNode48, TreeNode55, TreeNode62, TreeNode69, TreeNode76, TreeNode83, TreeNode90, TreeNode97, TreeNode104, TreeNode111, TreeNode118, TreeNode125, TreeNode132, TreeNode139, TreeNode146, TreeNode154, TreeNode161, TreeNode168, TreeNode173, TreeNode178, TreeNode183, TreeNode188, TreeNode193, TreeNode195, TreeNode197, TreeNode200, TreeNode202, TreeNode204, TreeNode206, TreeNode208})
        Dim TreeNode210 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("التفرعات")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UsersPro))
        Me.TolBtn = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BNew = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BSav = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BEdt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BDelt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BFind = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BExt = New System.Windows.Forms.ToolStripButton()
        Me.Tnql = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.UsersProBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenmeRixDataSet = New ZenmeRix.ZenmeRixDataSet()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Add_New = New System.Windows.Forms.ToolStripLabel()
        Me.MovFrst = New System.Windows.Forms.ToolStripButton()
        Me.Movprv = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.MovNxt = New System.Windows.Forms.ToolStripButton()
        Me.MovLast = New System.Windows.Forms.ToolStripButton()
        Me.UserCodTX = New System.Windows.Forms.TextBox()
        Me.MobilTx = New System.Windows.Forms.TextBox()
        Me.PassWrdTX = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.UserNamTx = New System.Windows.Forms.TextBox()
        Me.PassWrd2TX = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.EmilTx = New System.Windows.Forms.TextBox()
        Me.PersonNamATX = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.NotsTx = New System.Windows.Forms.TextBox()
        Me.NoActiveCB = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Tab1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TreViwSalhiat = New System.Windows.Forms.TreeView()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TreViwBrnch = New System.Windows.Forms.TreeView()
        Me.SelectCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.SelectCommand6 = New System.Data.OleDb.OleDbCommand()
        Me.SelectCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.SelectCommand7 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter()
        Me.PermissionTx = New System.Windows.Forms.TextBox()
        Me.UserIDTx = New System.Windows.Forms.TextBox()
        Me.Import_P = New System.Windows.Forms.Button()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TolBtn.SuspendLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.UsersProBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Tab1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(528, 15)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(40, 19)
        Label1.TabIndex = 119
        Label1.Text = "الرقم:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.ForeColor = System.Drawing.Color.Black
        Label2.Location = New System.Drawing.Point(231, 76)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(54, 19)
        Label2.TabIndex = 122
        Label2.Text = "الجوال:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.ForeColor = System.Drawing.Color.Black
        Label3.Location = New System.Drawing.Point(166, 57)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(86, 19)
        Label3.TabIndex = 126
        Label3.Text = "كلمة السر:"
        '
        'Label4
        '
        Label4.ForeColor = System.Drawing.Color.Black
        Label4.Location = New System.Drawing.Point(168, 20)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(111, 20)
        Label4.TabIndex = 128
        Label4.Text = "اسم المستخدم:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.ForeColor = System.Drawing.Color.Black
        Label5.Location = New System.Drawing.Point(165, 87)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(119, 19)
        Label5.TabIndex = 130
        Label5.Text = "كلمة السر مرة أخرى:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(489, 312)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(69, 19)
        Label6.TabIndex = 141
        Label6.Text = "ملاحظات:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.ForeColor = System.Drawing.Color.Black
        Label7.Location = New System.Drawing.Point(166, 26)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(101, 19)
        Label7.TabIndex = 133
        Label7.Text = "اسم المالك:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.ForeColor = System.Drawing.Color.Black
        Label8.Location = New System.Drawing.Point(231, 104)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(58, 19)
        Label8.TabIndex = 144
        Label8.Text = "الايميل:"
        '
        'TolBtn
        '
        Me.TolBtn.AddNewItem = Nothing
        Me.TolBtn.AutoSize = False
        Me.TolBtn.BackColor = System.Drawing.Color.White
        Me.TolBtn.CountItem = Nothing
        Me.TolBtn.DeleteItem = Nothing
        Me.TolBtn.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TolBtn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TolBtn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.ToolStripSeparator1, Me.BSav, Me.ToolStripSeparator2, Me.BEdt, Me.ToolStripSeparator3, Me.BDelt, Me.ToolStripSeparator4, Me.BFind, Me.ToolStripSeparator5, Me.BExt})
        Me.TolBtn.Location = New System.Drawing.Point(0, 0)
        Me.TolBtn.MoveFirstItem = Nothing
        Me.TolBtn.MoveLastItem = Nothing
        Me.TolBtn.MoveNextItem = Nothing
        Me.TolBtn.MovePreviousItem = Nothing
        Me.TolBtn.Name = "TolBtn"
        Me.TolBtn.PositionItem = Nothing
        Me.TolBtn.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.TolBtn.Size = New System.Drawing.Size(593, 35)
        Me.TolBtn.TabIndex = 23
        Me.TolBtn.TabStop = True
        Me.TolBtn.Text = "BindingNavigator1"
        '
        'BNew
        '
        Me.BNew.Enabled = False
        Me.BNew.ForeColor = System.Drawing.Color.Black
        Me.BNew.Image = Global.ZenmeRix.My.Resources.Resources.[New]
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(84, 32)
        Me.BNew.Text = "جديد    "
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 35)
        '
        'BSav
        '
        Me.BSav.Enabled = False
        Me.BSav.ForeColor = System.Drawing.Color.Black
        Me.BSav.Image = Global.ZenmeRix.My.Resources.Resources.Save
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(82, 32)
        Me.BSav.Text = "حفظ     "
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 35)
        '
        'BEdt
        '
        Me.BEdt.Enabled = False
        Me.BEdt.ForeColor = System.Drawing.Color.Black
        Me.BEdt.Image = Global.ZenmeRix.My.Resources.Resources.Edt
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(91, 32)
        Me.BEdt.Text = "تعديل    "
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 35)
        '
        'BDelt
        '
        Me.BDelt.Enabled = False
        Me.BDelt.ForeColor = System.Drawing.Color.Black
        Me.BDelt.Image = Global.ZenmeRix.My.Resources.Resources.Delt
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(85, 32)
        Me.BDelt.Text = "حذف      "
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 35)
        '
        'BFind
        '
        Me.BFind.Enabled = False
        Me.BFind.ForeColor = System.Drawing.Color.Black
        Me.BFind.Image = Global.ZenmeRix.My.Resources.Resources.Find
        Me.BFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(78, 32)
        Me.BFind.Text = "بحث   "
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 35)
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = System.Drawing.Color.Black
        Me.BExt.Image = Global.ZenmeRix.My.Resources.Resources.[Exit]
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(93, 32)
        Me.BExt.Text = "خروج    "
        '
        'Tnql
        '
        Me.Tnql.AddNewItem = Nothing
        Me.Tnql.BackColor = System.Drawing.Color.White
        Me.Tnql.BindingSource = Me.UsersProBindingSource
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = "من {0}"
        Me.Tnql.DeleteItem = Nothing
        Me.Tnql.Enabled = False
        Me.Tnql.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tnql.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tnql.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Add_New, Me.MovFrst, Me.Movprv, Me.ToolStripSeparator7, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator8, Me.MovNxt, Me.MovLast})
        Me.Tnql.Location = New System.Drawing.Point(0, 35)
        Me.Tnql.MoveFirstItem = Me.MovFrst
        Me.Tnql.MoveLastItem = Me.MovLast
        Me.Tnql.MoveNextItem = Me.MovNxt
        Me.Tnql.MovePreviousItem = Me.Movprv
        Me.Tnql.Name = "Tnql"
        Me.Tnql.PositionItem = Me.ToolStripTextBox1
        Me.Tnql.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tnql.Size = New System.Drawing.Size(593, 25)
        Me.Tnql.TabIndex = 79
        Me.Tnql.Text = "BindingNavigator1"
        '
        'UsersProBindingSource
        '
        Me.UsersProBindingSource.AllowNew = True
        Me.UsersProBindingSource.DataMember = "UsersPro"
        Me.UsersProBindingSource.DataSource = Me.ZenmeRixDataSet
        Me.UsersProBindingSource.Sort = "User_ID"
        '
        'ZenmeRixDataSet
        '
        Me.ZenmeRixDataSet.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripLabel1.Text = "من 0"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = "عدد الكل"
        '
        'Add_New
        '
        Me.Add_New.AutoSize = False
        Me.Add_New.Enabled = False
        Me.Add_New.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Add_New.ForeColor = System.Drawing.Color.Black
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(100, 22)
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = Global.ZenmeRix.My.Resources.Resources.First
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(23, 22)
        Me.MovFrst.Text = "الاول"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = Global.ZenmeRix.My.Resources.Resources.Prv
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Size = New System.Drawing.Size(23, 22)
        Me.Movprv.Text = "السابق"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "اضافة جديد"
        Me.ToolStripTextBox1.BackColor = System.Drawing.Color.White
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(114, 25)
        Me.ToolStripTextBox1.Text = "إضافة جديد"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = "للانتقال الى رقم"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'MovNxt
        '
        Me.MovNxt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovNxt.Image = Global.ZenmeRix.My.Resources.Resources.P
        Me.MovNxt.Name = "MovNxt"
        Me.MovNxt.RightToLeftAutoMirrorImage = True
        Me.MovNxt.Size = New System.Drawing.Size(23, 22)
        Me.MovNxt.Text = "التالي"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = Global.ZenmeRix.My.Resources.Resources.Last
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 22)
        Me.MovLast.Text = "الاخير"
        '
        'UserCodTX
        '
        Me.UserCodTX.BackColor = System.Drawing.Color.White
        Me.UserCodTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersProBindingSource, "User_ID", True))
        Me.UserCodTX.Location = New System.Drawing.Point(410, 10)
        Me.UserCodTX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UserCodTX.Name = "UserCodTX"
        Me.UserCodTX.ReadOnly = True
        Me.UserCodTX.Size = New System.Drawing.Size(102, 26)
        Me.UserCodTX.TabIndex = 1
        Me.UserCodTX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MobilTx
        '
        Me.MobilTx.BackColor = System.Drawing.Color.White
        Me.MobilTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersProBindingSource, "User_tel", True))
        Me.MobilTx.Location = New System.Drawing.Point(6, 73)
        Me.MobilTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MobilTx.Name = "MobilTx"
        Me.MobilTx.ReadOnly = True
        Me.MobilTx.Size = New System.Drawing.Size(226, 26)
        Me.MobilTx.TabIndex = 6
        Me.MobilTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PassWrdTX
        '
        Me.PassWrdTX.BackColor = System.Drawing.Color.White
        Me.PassWrdTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersProBindingSource, "Pass_Wrd", True))
        Me.PassWrdTX.Location = New System.Drawing.Point(7, 52)
        Me.PassWrdTX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PassWrdTX.Name = "PassWrdTX"
        Me.PassWrdTX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PassWrdTX.ReadOnly = True
        Me.PassWrdTX.Size = New System.Drawing.Size(159, 26)
        Me.PassWrdTX.TabIndex = 5
        Me.PassWrdTX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PassWrdTX.UseSystemPasswordChar = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.NotsTx)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Controls.Add(Me.NoActiveCB)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.UserCodTX)
        Me.Panel1.Location = New System.Drawing.Point(7, 70)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(582, 489)
        Me.Panel1.TabIndex = 136
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Label5)
        Me.GroupBox2.Controls.Add(Label3)
        Me.GroupBox2.Controls.Add(Me.PassWrdTX)
        Me.GroupBox2.Controls.Add(Me.UserNamTx)
        Me.GroupBox2.Controls.Add(Me.PassWrd2TX)
        Me.GroupBox2.Controls.Add(Label7)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(281, 44)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(293, 117)
        Me.GroupBox2.TabIndex = 146
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "المـؤمــــن"
        '
        'UserNamTx
        '
        Me.UserNamTx.BackColor = System.Drawing.Color.White
        Me.UserNamTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersProBindingSource, "User_Name", True))
        Me.UserNamTx.Location = New System.Drawing.Point(7, 21)
        Me.UserNamTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UserNamTx.Name = "UserNamTx"
        Me.UserNamTx.ReadOnly = True
        Me.UserNamTx.Size = New System.Drawing.Size(159, 26)
        Me.UserNamTx.TabIndex = 4
        Me.UserNamTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PassWrd2TX
        '
        Me.PassWrd2TX.BackColor = System.Drawing.Color.White
        Me.PassWrd2TX.Location = New System.Drawing.Point(6, 83)
        Me.PassWrd2TX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PassWrd2TX.Name = "PassWrd2TX"
        Me.PassWrd2TX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PassWrd2TX.ReadOnly = True
        Me.PassWrd2TX.Size = New System.Drawing.Size(159, 26)
        Me.PassWrd2TX.TabIndex = 6
        Me.PassWrd2TX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PassWrd2TX.UseSystemPasswordChar = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.EmilTx)
        Me.GroupBox1.Controls.Add(Me.PersonNamATX)
        Me.GroupBox1.Controls.Add(Me.MobilTx)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(Label8)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(280, 165)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(293, 134)
        Me.GroupBox1.TabIndex = 145
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "البــــــــيانات"
        '
        'EmilTx
        '
        Me.EmilTx.BackColor = System.Drawing.Color.White
        Me.EmilTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersProBindingSource, "User_email", True))
        Me.EmilTx.Location = New System.Drawing.Point(5, 101)
        Me.EmilTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EmilTx.Name = "EmilTx"
        Me.EmilTx.ReadOnly = True
        Me.EmilTx.Size = New System.Drawing.Size(227, 26)
        Me.EmilTx.TabIndex = 143
        Me.EmilTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PersonNamATX
        '
        Me.PersonNamATX.BackColor = System.Drawing.Color.White
        Me.PersonNamATX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersProBindingSource, "User_Person", True))
        Me.PersonNamATX.Location = New System.Drawing.Point(6, 43)
        Me.PersonNamATX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PersonNamATX.Name = "PersonNamATX"
        Me.PersonNamATX.ReadOnly = True
        Me.PersonNamATX.Size = New System.Drawing.Size(275, 26)
        Me.PersonNamATX.TabIndex = 3
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Stencil", 1.0!)
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Image = Global.ZenmeRix.My.Resources.Resources.calculator
        Me.Button2.Location = New System.Drawing.Point(9, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(24, 24)
        Me.Button2.TabIndex = 142
        Me.Button2.Text = "..."
        Me.Button2.UseVisualStyleBackColor = False
        '
        'NotsTx
        '
        Me.NotsTx.BackColor = System.Drawing.Color.White
        Me.NotsTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersProBindingSource, "Nots", True))
        Me.NotsTx.Location = New System.Drawing.Point(281, 336)
        Me.NotsTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NotsTx.Multiline = True
        Me.NotsTx.Name = "NotsTx"
        Me.NotsTx.ReadOnly = True
        Me.NotsTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotsTx.Size = New System.Drawing.Size(289, 139)
        Me.NotsTx.TabIndex = 7
        '
        'NoActiveCB
        '
        Me.NoActiveCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NoActiveCB.AutoSize = True
        Me.NoActiveCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.UsersProBindingSource, "isSaree3", True))
        Me.NoActiveCB.ForeColor = System.Drawing.Color.Blue
        Me.NoActiveCB.Location = New System.Drawing.Point(299, 11)
        Me.NoActiveCB.Name = "NoActiveCB"
        Me.NoActiveCB.Size = New System.Drawing.Size(76, 23)
        Me.NoActiveCB.TabIndex = 2
        Me.NoActiveCB.Text = "غير مفعل"
        Me.NoActiveCB.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Tab1)
        Me.Panel3.Location = New System.Drawing.Point(5, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(273, 479)
        Me.Panel3.TabIndex = 137
        '
        'Tab1
        '
        Me.Tab1.Controls.Add(Me.TabPage1)
        Me.Tab1.Controls.Add(Me.TabPage2)
        Me.Tab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tab1.Location = New System.Drawing.Point(0, 0)
        Me.Tab1.Name = "Tab1"
        Me.Tab1.RightToLeftLayout = True
        Me.Tab1.SelectedIndex = 0
        Me.Tab1.Size = New System.Drawing.Size(273, 479)
        Me.Tab1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TreViwSalhiat)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(265, 448)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "المعاملات"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TreViwSalhiat
        '
        Me.TreViwSalhiat.CheckBoxes = True
        Me.TreViwSalhiat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreViwSalhiat.Location = New System.Drawing.Point(3, 3)
        Me.TreViwSalhiat.Name = "TreViwSalhiat"
        TreeNode1.Name = "Node4"
        TreeNode1.Text = "الإعدادات"
        TreeNode2.Name = "Node5"
        TreeNode2.Text = "الشاشة الرئيسية"
        TreeNode3.Name = "Node6"
        TreeNode3.Text = "الأدوات"
        TreeNode4.Name = "Node7"
        TreeNode4.Text = "الاصدار الحالي"
        TreeNode5.Name = "Node8"
        TreeNode5.Text = "ترقية الإصدار"
        TreeNode6.Name = "Node0"
        TreeNode6.Text = "التفرعات"
        TreeNode7.Name = "Node12"
        TreeNode7.Text = "الإعدادات"
        TreeNode8.Name = "Node13"
        TreeNode8.Text = "الشاشة الرئيسية"
        TreeNode9.Name = "Node14"
        TreeNode9.Text = "الأدوات"
        TreeNode10.Name = "Node15"
        TreeNode10.Text = "اضافة دفعات المستأجرين الأرضية"
        TreeNode11.Name = "Node16"
        TreeNode11.Text = "اضافة دفعات المستأجرين السكنية"
        TreeNode12.Name = "Node82"
        TreeNode12.Text = "صلاحية 1"
        TreeNode13.Name = "Node9"
        TreeNode13.Text = "المعاملات"
        TreeNode14.Name = "Node20"
        TreeNode14.Text = "الإعدادات"
        TreeNode15.Name = "Node21"
        TreeNode15.Text = "الشاشة الرئيسية"
        TreeNode16.Name = "Node22"
        TreeNode16.Text = "الأدوات"
        TreeNode17.Name = "Node23"
        TreeNode17.Text = "اضافة دفعات المستأجرين الأرضية"
        TreeNode18.Name = "Node24"
        TreeNode18.Text = "اضافة دفعات المستأجرين السكنية"
        TreeNode19.Name = "Node83"
        TreeNode19.Text = "صلاحية 1"
        TreeNode20.Name = "Node17"
        TreeNode20.Text = "المعاملات"
        TreeNode21.Name = "Node27"
        TreeNode21.Text = "الإعدادات"
        TreeNode22.Name = "Node28"
        TreeNode22.Text = "الشاشة الرئيسية"
        TreeNode23.Name = "Node29"
        TreeNode23.Text = "الأدوات"
        TreeNode24.Name = "Node84"
        TreeNode24.Text = "اضافة دفعات المستأجرين الأرضية"
        TreeNode25.Name = "Node85"
        TreeNode25.Text = "اضافة دفعات المستأجرين السكنية"
        TreeNode26.Name = "Node86"
        TreeNode26.Text = "صلاحية 1"
        TreeNode27.Name = "Node18"
        TreeNode27.Text = "المعاملات"
        TreeNode28.Name = "Node30"
        TreeNode28.Text = "الإعدادات"
        TreeNode29.Name = "Node31"
        TreeNode29.Text = "الشاشة الرئيسية"
        TreeNode30.Name = "Node32"
        TreeNode30.Text = "الأدوات"
        TreeNode31.Name = "Node87"
        TreeNode31.Text = "اضافة دفعات المستأجرين الأرضية"
        TreeNode32.Name = "Node88"
        TreeNode32.Text = "اضافة دفعات المستأجرين السكنية"
        TreeNode33.Name = "Node89"
        TreeNode33.Text = "صلاحية 1"
        TreeNode34.Name = "Node19"
        TreeNode34.Text = "المعاملات"
        TreeNode35.Name = "Node33"
        TreeNode35.Text = "الإعدادات"
        TreeNode36.Name = "Node34"
        TreeNode36.Text = "الشاشة الرئيسية"
        TreeNode37.Name = "Node35"
        TreeNode37.Text = "الأدوات"
        TreeNode38.Name = "Node90"
        TreeNode38.Text = "اضافة دفعات المستأجرين الأرضية"
        TreeNode39.Name = "Node91"
        TreeNode39.Text = "اضافة دفعات المستأجرين السكنية"
        TreeNode40.Name = "Node92"
        TreeNode40.Text = "صلاحية 2"
        TreeNode41.Name = "Node25"
        TreeNode41.Text = "التقارير"
        TreeNode42.Name = "Node36"
        TreeNode42.Text = "الإعدادات"
        TreeNode43.Name = "Node37"
        TreeNode43.Text = "الشاشة الرئيسية"
        TreeNode44.Name = "Node38"
        TreeNode44.Text = "الأدوات"
        TreeNode45.Name = "Node93"
        TreeNode45.Text = "الاصدار الحالي"
        TreeNode46.Name = "Node94"
        TreeNode46.Text = "ترقية الإصدار"
        TreeNode47.Name = "Node95"
        TreeNode47.Text = "صلاحية 2"
        TreeNode48.Name = "Node26"
        TreeNode48.Text = "التقارير"
        TreeNode49.Name = "Node39"
        TreeNode49.Text = "الإعدادات"
        TreeNode50.Name = "Node40"
        TreeNode50.Text = "الشاشة الرئيسية"
        TreeNode51.Name = "Node41"
        TreeNode51.Text = "الأدوات"
        TreeNode52.Name = "Node96"
        TreeNode52.Text = "الاصدار الحالي"
        TreeNode53.Name = "Node97"
        TreeNode53.Text = "ترقية الإصدار"
        TreeNode54.Name = "Node98"
        TreeNode54.Text = "صلاحية 2"
        TreeNode55.Name = "Node1"
        TreeNode55.Text = "التقارير"
        TreeNode56.Name = "Node51"
        TreeNode56.Text = "الإعدادات"
        TreeNode57.Name = "Node52"
        TreeNode57.Text = "الشاشة الرئيسية"
        TreeNode58.Name = "Node53"
        TreeNode58.Text = "الأدوات"
        TreeNode59.Name = "Node99"
        TreeNode59.Text = "الاصدار الحالي"
        TreeNode60.Name = "Node100"
        TreeNode60.Text = "ترقية الإصدار"
        TreeNode61.Name = "Node101"
        TreeNode61.Text = "صلاحية 2"
        TreeNode62.Name = "Node47"
        TreeNode62.Text = "مينيوهات"
        TreeNode63.Name = "Node55"
        TreeNode63.Text = "الإعدادات"
        TreeNode64.Name = "Node56"
        TreeNode64.Text = "الشاشة الرئيسية"
        TreeNode65.Name = "Node57"
        TreeNode65.Text = "صلاحية 3"
        TreeNode66.Name = "Node102"
        TreeNode66.Text = "الاصدار الحالي"
        TreeNode67.Name = "Node103"
        TreeNode67.Text = "ترقية الإصدار"
        TreeNode68.Name = "Node104"
        TreeNode68.Text = "صلاحية 2"
        TreeNode69.Name = "Node2"
        TreeNode69.Text = "مينيوهات"
        TreeNode70.Name = "Node61"
        TreeNode70.Text = "الإعدادات"
        TreeNode71.Name = "Node62"
        TreeNode71.Text = "الشاشة الرئيسية"
        TreeNode72.Name = "Node63"
        TreeNode72.Text = "الأدوات"
        TreeNode73.Name = "Node105"
        TreeNode73.Text = "الاصدار الحالي"
        TreeNode74.Name = "Node106"
        TreeNode74.Text = "ترقية الإصدار"
        TreeNode75.Name = "Node107"
        TreeNode75.Text = "صلاحية 2"
        TreeNode76.Name = "Node60"
        TreeNode76.Text = "مستخدمين"
        TreeNode77.Name = "Node42"
        TreeNode77.Text = "الإعدادات"
        TreeNode78.Name = "Node43"
        TreeNode78.Text = "الشاشة الرئيسية"
        TreeNode79.Name = "Node44"
        TreeNode79.Text = "الأدوات"
        TreeNode80.Name = "Node108"
        TreeNode80.Text = "الاصدار الحالي"
        TreeNode81.Name = "Node109"
        TreeNode81.Text = "ترقية الإصدار"
        TreeNode82.Name = "Node110"
        TreeNode82.Text = "صلاحية 2"
        TreeNode83.Name = "Node46"
        TreeNode83.Text = "بيانات"
        TreeNode84.Name = "Node49"
        TreeNode84.Text = "الإعدادات"
        TreeNode85.Name = "Node50"
        TreeNode85.Text = "الشاشة الرئيسية"
        TreeNode86.Name = "Node48"
        TreeNode86.Text = "الأدوات"
        TreeNode87.Name = "Node111"
        TreeNode87.Text = "الاصدار الحالي"
        TreeNode88.Name = "Node112"
        TreeNode88.Text = "ترقية الإصدار"
        TreeNode89.Name = "Node113"
        TreeNode89.Text = "صلاحية 2"
        TreeNode90.Name = "Node54"
        TreeNode90.Text = "بيانات"
        TreeNode91.Name = "Node64"
        TreeNode91.Text = "الإعدادات"
        TreeNode92.Name = "Node65"
        TreeNode92.Text = "الشاشة الرئيسية"
        TreeNode93.Name = "Node66"
        TreeNode93.Text = "الأدوات"
        TreeNode94.Name = "Node114"
        TreeNode94.Text = "الاصدار الحالي"
        TreeNode95.Name = "Node115"
        TreeNode95.Text = "ترقية الإصدار"
        TreeNode96.Name = "Node116"
        TreeNode96.Text = "صلاحية 2"
        TreeNode97.Name = "Node58"
        TreeNode97.Text = "بيانات"
        TreeNode98.Name = "Node67"
        TreeNode98.Text = "الإعدادات"
        TreeNode99.Name = "Node68"
        TreeNode99.Text = "الشاشة الرئيسية"
        TreeNode100.Name = "Node69"
        TreeNode100.Text = "الأدوات"
        TreeNode101.Name = "Node117"
        TreeNode101.Text = "الاصدار الحالي"
        TreeNode102.Name = "Node118"
        TreeNode102.Text = "ترقية الإصدار"
        TreeNode103.Name = "Node119"
        TreeNode103.Text = "صلاحية 2"
        TreeNode104.Name = "Node59"
        TreeNode104.Text = "معلومات"
        TreeNode105.Name = "Node73"
        TreeNode105.Text = "الإعدادات"
        TreeNode106.Name = "Node74"
        TreeNode106.Text = "الشاشة الرئيسية"
        TreeNode107.Name = "Node75"
        TreeNode107.Text = "الأدوات"
        TreeNode108.Name = "Node120"
        TreeNode108.Text = "الاصدار الحالي"
        TreeNode109.Name = "Node121"
        TreeNode109.Text = "ترقية الإصدار"
        TreeNode110.Name = "Node122"
        TreeNode110.Text = "صلاحية 2"
        TreeNode111.Name = "Node71"
        TreeNode111.Text = "حول"
        TreeNode112.Name = "Node123"
        TreeNode112.Text = "الإعدادات"
        TreeNode113.Name = "Node124"
        TreeNode113.Text = "الشاشة الرئيسية"
        TreeNode114.Name = "Node125"
        TreeNode114.Text = "الأدوات"
        TreeNode115.Name = "Node126"
        TreeNode115.Text = "الاصدار الحالي"
        TreeNode116.Name = "Node127"
        TreeNode116.Text = "ترقية الإصدار"
        TreeNode117.Name = "Node128"
        TreeNode117.Text = "صلاحية 2"
        TreeNode118.Name = "Node129"
        TreeNode118.Text = "ضبط الإعدادات"
        TreeNode119.Name = "Node130"
        TreeNode119.Text = "الإعدادات"
        TreeNode120.Name = "Node131"
        TreeNode120.Text = "صلاحية 5"
        TreeNode121.Name = "Node132"
        TreeNode121.Text = "الأدوات"
        TreeNode122.Name = "Node133"
        TreeNode122.Text = "الاصدار الحالي"
        TreeNode123.Name = "Node134"
        TreeNode123.Text = "صلاحية 1"
        TreeNode124.Name = "Node135"
        TreeNode124.Text = "صلاحية 4"
        TreeNode125.Name = "Node136"
        TreeNode125.Text = "اضافة فاتورة كهرباء أرضية"
        TreeNode126.Name = "Node137"
        TreeNode126.Text = "الإعدادات"
        TreeNode127.Name = "Node138"
        TreeNode127.Text = "الشاشة الرئيسية"
        TreeNode128.Name = "Node139"
        TreeNode128.Text = "الأدوات"
        TreeNode129.Name = "Node140"
        TreeNode129.Text = "الاصدار الحالي"
        TreeNode130.Name = "Node141"
        TreeNode130.Text = "ترقية الإصدار"
        TreeNode131.Name = "Node142"
        TreeNode131.Text = "صلاحية 1"
        TreeNode132.Name = "Node143"
        TreeNode132.Text = "اضافة فاتورة كهرباء سكنية"
        TreeNode133.Name = "Node144"
        TreeNode133.Text = "الإعدادات"
        TreeNode134.Name = "Node145"
        TreeNode134.Text = "الشاشة الرئيسية"
        TreeNode135.Name = "Node146"
        TreeNode135.Text = "الأدوات"
        TreeNode136.Name = "Node147"
        TreeNode136.Text = "الاصدار الحالي"
        TreeNode137.Name = "Node148"
        TreeNode137.Text = "ترقية الإصدار"
        TreeNode138.Name = "Node149"
        TreeNode138.Text = "صلاحية 1"
        TreeNode139.Name = "Node150"
        TreeNode139.Text = "اضافة فاتورة صيانة أرضية"
        TreeNode140.Name = "Node151"
        TreeNode140.Text = "الإعدادات"
        TreeNode141.Name = "Node152"
        TreeNode141.Text = "الشاشة الرئيسية"
        TreeNode142.Name = "Node153"
        TreeNode142.Text = "الأدوات"
        TreeNode143.Name = "Node154"
        TreeNode143.Text = "الاصدار الحالي"
        TreeNode144.Name = "Node155"
        TreeNode144.Text = "ترقية الإصدار"
        TreeNode145.Name = "Node156"
        TreeNode145.Text = "صلاحية 1"
        TreeNode146.Name = "Node157"
        TreeNode146.Text = "اضافة فاتورة صيانة سكنية"
        TreeNode147.Name = "Node158"
        TreeNode147.Text = "الإعدادات"
        TreeNode148.Name = "Node159"
        TreeNode148.Text = "الشاشة الرئيسية"
        TreeNode149.Name = "Node160"
        TreeNode149.Text = "الأدوات"
        TreeNode150.Name = "Node161"
        TreeNode150.Text = "الاصدار الحالي"
        TreeNode151.Name = "Node162"
        TreeNode151.Text = "ترقية الإصدار"
        TreeNode152.Name = "Node163"
        TreeNode152.Text = "صلاحية 2"
        TreeNode153.Name = "Node164"
        TreeNode153.Text = "صلاحية 7"
        TreeNode154.Name = "Node165"
        TreeNode154.Text = "اضافة مصروفات اخرى"
        TreeNode155.Name = "Node166"
        TreeNode155.Text = "الإعدادات"
        TreeNode156.Name = "Node167"
        TreeNode156.Text = "الشاشة الرئيسية"
        TreeNode157.Name = "Node168"
        TreeNode157.Text = "الأدوات"
        TreeNode158.Name = "Node169"
        TreeNode158.Text = "الاصدار الحالي"
        TreeNode159.Name = "Node170"
        TreeNode159.Text = "ترقية الإصدار"
        TreeNode160.Name = "Node171"
        TreeNode160.Text = "صلاحية 1"
        TreeNode161.Name = "Node172"
        TreeNode161.Text = "تقارير أرضية"
        TreeNode162.Name = "Node173"
        TreeNode162.Text = "الإعدادات"
        TreeNode163.Name = "Node174"
        TreeNode163.Text = "الشاشة الرئيسية"
        TreeNode164.Name = "Node175"
        TreeNode164.Text = "الأدوات"
        TreeNode165.Name = "Node176"
        TreeNode165.Text = "الاصدار الحالي"
        TreeNode166.Name = "Node177"
        TreeNode166.Text = "ترقية الإصدار"
        TreeNode167.Name = "Node178"
        TreeNode167.Text = "صلاحية 1"
        TreeNode168.Name = "Node179"
        TreeNode168.Text = "تقارير"
        TreeNode169.Name = "Node180"
        TreeNode169.Text = "الشاشة الرئيسية"
        TreeNode170.Name = "Node181"
        TreeNode170.Text = "الأدوات"
        TreeNode171.Name = "Node182"
        TreeNode171.Text = "الاصدار الحالي"
        TreeNode172.Name = "Node183"
        TreeNode172.Text = "صلاحية 6"
        TreeNode173.Name = "Node184"
        TreeNode173.Text = "مصروفات اخرى"
        TreeNode174.Name = "Node185"
        TreeNode174.Text = "الإعدادات"
        TreeNode175.Name = "Node186"
        TreeNode175.Text = "الشاشة الرئيسية"
        TreeNode176.Name = "Node187"
        TreeNode176.Text = "الأدوات"
        TreeNode177.Name = "Node188"
        TreeNode177.Text = "الاصدار الحالي"
        TreeNode178.Name = "Node189"
        TreeNode178.Text = "مينيوهات ارضية"
        TreeNode179.Name = "Node190"
        TreeNode179.Text = "الإعدادات"
        TreeNode180.Name = "Node191"
        TreeNode180.Text = "الشاشة الرئيسية"
        TreeNode181.Name = "Node192"
        TreeNode181.Text = "الأدوات"
        TreeNode182.Name = "Node193"
        TreeNode182.Text = "الاصدار الحالي"
        TreeNode183.Name = "Node194"
        TreeNode183.Text = "مينيوهات سكنية"
        TreeNode184.Name = "Node195"
        TreeNode184.Text = "الإعدادات"
        TreeNode185.Name = "Node196"
        TreeNode185.Text = "صلاحية 8"
        TreeNode186.Name = "Node197"
        TreeNode186.Text = "صلاحية 1"
        TreeNode187.Name = "Node198"
        TreeNode187.Text = "صلاحية 9"
        TreeNode188.Name = "Node199"
        TreeNode188.Text = "اضافة صلاحيات الوصول"
        TreeNode189.Name = "Node200"
        TreeNode189.Text = "الإعدادات"
        TreeNode190.Name = "Node201"
        TreeNode190.Text = "الأدوات"
        TreeNode191.Name = "Node202"
        TreeNode191.Text = "الاصدار الحالي"
        TreeNode192.Name = "Node203"
        TreeNode192.Text = "صلاحية 1"
        TreeNode193.Name = "Node204"
        TreeNode193.Text = "ملاك"
        TreeNode194.Name = "Node205"
        TreeNode194.Text = "الإعدادات"
        TreeNode195.Name = "Node206"
        TreeNode195.Text = "مستأجر أرضي"
        TreeNode196.Name = "Node207"
        TreeNode196.Text = "الإعدادات"
        TreeNode197.ImageKey = "NodeImage"
        TreeNode197.Name = "Node208"
        TreeNode197.SelectedImageKey = "NodeImage"
        TreeNode197.Text = "مستأجر سكني"
        TreeNode198.Name = "Node209"
        TreeNode198.Text = "الإعدادات"
        TreeNode199.Name = "Node210"
        TreeNode199.Text = "الأدوات"
        TreeNode200.Name = "UsersPro"
        TreeNode200.Text = "المالكين"
        TreeNode201.Name = "Node211"
        TreeNode201.Text = "الإعدادات"
        TreeNode202.Name = "Node212"
        TreeNode202.Text = "قاعدة بيانات MDB"
        TreeNode203.Name = "Node213"
        TreeNode203.Text = "الإعدادات"
        TreeNode204.Name = "Node214"
        TreeNode204.Text = "الإصدار"
        TreeNode205.Name = "Node215"
        TreeNode205.Text = "الإعدادات"
        TreeNode206.Name = "User_email"
        TreeNode206.Text = "مالكين لا يوجد"
        TreeNode207.Name = "Node216"
        TreeNode207.Text = "الإعدادات"
        TreeNode208.Name = "Node217"
        TreeNode208.Text = "ملف"
        TreeNode209.Name = "Node3"
        TreeNode209.Text = "المعاملات"
        Me.TreViwSalhiat.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode209})
        Me.TreViwSalhiat.RightToLeftLayout = True
        Me.TreViwSalhiat.ShowNodeToolTips = True
        Me.TreViwSalhiat.Size = New System.Drawing.Size(259, 442)
        Me.TreViwSalhiat.TabIndex = 8
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TreViwBrnch)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(265, 448)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "التفرعات"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TreViwBrnch
        '
        Me.TreViwBrnch.CheckBoxes = True
        Me.TreViwBrnch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreViwBrnch.Location = New System.Drawing.Point(3, 3)
        Me.TreViwBrnch.Name = "TreViwBrnch"
        TreeNode210.Name = "Node10"
        TreeNode210.Text = "التفرعات"
        Me.TreViwBrnch.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode210})
        Me.TreViwBrnch.RightToLeftLayout = True
        Me.TreViwBrnch.Size = New System.Drawing.Size(259, 442)
        Me.TreViwBrnch.TabIndex = 9
        '
        'OleDbDataAdapter2
        '
        Me.OleDbDataAdapter2.DeleteCommand = Me.SelectCommand5
        Me.OleDbDataAdapter2.InsertCommand = Me.SelectCommand4
        Me.OleDbDataAdapter2.SelectCommand = Me.SelectCommand6
        Me.OleDbDataAdapter2.UpdateCommand = Me.SelectCommand7
        '
        'PermissionTx
        '
        Me.PermissionTx.BackColor = System.Drawing.Color.White
        Me.PermissionTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PermissionTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersProBindingSource, "Permission", True))
        Me.PermissionTx.Font = New System.Drawing.Font("Stencil", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PermissionTx.Location = New System.Drawing.Point(21, 81)
        Me.PermissionTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PermissionTx.Name = "PermissionTx"
        Me.PermissionTx.ReadOnly = True
        Me.PermissionTx.Size = New System.Drawing.Size(14, 10)
        Me.PermissionTx.TabIndex = 138
        Me.PermissionTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UserIDTx
        '
        Me.UserIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UserIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersProBindingSource, "UserID", True))
        Me.UserIDTx.Font = New System.Drawing.Font("Stencil", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserIDTx.Location = New System.Drawing.Point(21, 81)
        Me.UserIDTx.Name = "UserIDTx"
        Me.UserIDTx.ReadOnly = True
        Me.UserIDTx.Size = New System.Drawing.Size(14, 10)
        Me.UserIDTx.TabIndex = 143
        '
        'Import_P
        '
        Me.Import_P.BackColor = System.Drawing.Color.White
        Me.Import_P.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Import_P.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Import_P.ForeColor = System.Drawing.Color.Black
        Me.Import_P.Location = New System.Drawing.Point(462, 34)
        Me.Import_P.Name = "Import_P"
        Me.Import_P.Size = New System.Drawing.Size(131, 26)
        Me.Import_P.TabIndex = 144
        Me.Import_P.Text = "= استخدام صلاحيات"
        Me.Import_P.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Import_P.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Import_P.UseVisualStyleBackColor = False
        '
        'UsersPro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(593, 564)
        Me.Controls.Add(Me.Import_P)
        Me.Controls.Add(Me.Tnql)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TolBtn)
        Me.Controls.Add(Me.UserIDTx)
        Me.Controls.Add(Me.PermissionTx)
        Me.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UsersPro"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "المالكين"
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TolBtn.ResumeLayout(False)
        Me.TolBtn.PerformLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        CType(Me.UsersProBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Tab1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
