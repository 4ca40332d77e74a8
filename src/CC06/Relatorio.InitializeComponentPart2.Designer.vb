Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace CC06
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart2()
        'TableGroup
        Dim TableGroup1 As New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As New Telerik.Reporting.TableGroup()
        Dim TableGroup11 As New Telerik.Reporting.TableGroup()
        Dim TableGroup12 As New Telerik.Reporting.TableGroup()
        Dim TableGroup13 As New Telerik.Reporting.TableGroup()
        Dim TableGroup14 As New Telerik.Reporting.TableGroup()
        Dim TableGroup15 As New Telerik.Reporting.TableGroup()
        Dim TableGroup16 As New Telerik.Reporting.TableGroup()
        Dim TableGroup17 As New Telerik.Reporting.TableGroup()
        Dim TableGroup18 As New Telerik.Reporting.TableGroup()
        Dim TableGroup19 As New Telerik.Reporting.TableGroup()
        Dim TableGroup20 As New Telerik.Reporting.TableGroup()
        Dim TableGroup21 As New Telerik.Reporting.TableGroup()
        Dim TableGroup22 As New Telerik.Reporting.TableGroup()
        Dim TableGroup23 As New Telerik.Reporting.TableGroup()
        Dim TableGroup24 As New Telerik.Reporting.TableGroup()
        Dim TableGroup25 As New Telerik.Reporting.TableGroup()
        Dim TableGroup26 As New Telerik.Reporting.TableGroup()
        Dim TableGroup27 As New Telerik.Reporting.TableGroup()
        Dim TableGroup28 As New Telerik.Reporting.TableGroup()
        Dim TableGroup29 As New Telerik.Reporting.TableGroup()
        Dim TableGroup30 As New Telerik.Reporting.TableGroup()
        Dim TableGroup31 As New Telerik.Reporting.TableGroup()
        Dim TableGroup32 As New Telerik.Reporting.TableGroup()
        Dim TableGroup33 As New Telerik.Reporting.TableGroup()
        Dim TableGroup34 As New Telerik.Reporting.TableGroup()
        Dim TableGroup35 As New Telerik.Reporting.TableGroup()
        Dim TableGroup36 As New Telerik.Reporting.TableGroup()
        Dim TableGroup37 As New Telerik.Reporting.TableGroup()
        Dim TableGroup38 As New Telerik.Reporting.TableGroup()
        Dim TableGroup39 As New Telerik.Reporting.TableGroup()
        Dim TableGroup40 As New Telerik.Reporting.TableGroup()
        Dim TableGroup41 As New Telerik.Reporting.TableGroup()
        Dim TableGroup42 As New Telerik.Reporting.TableGroup()
        Dim TableGroup43 As New Telerik.Reporting.TableGroup()
        Dim TableGroup44 As New Telerik.Reporting.TableGroup()
        Dim TableGroup45 As New Telerik.Reporting.TableGroup()
        Dim TableGroup46 As New Telerik.Reporting.TableGroup()
        Dim TableGroup47 As New Telerik.Reporting.TableGroup()
        Dim TableGroup48 As New Telerik.Reporting.TableGroup()
        Dim TableGroup49 As New Telerik.Reporting.TableGroup()
        Dim TableGroup50 As New Telerik.Reporting.TableGroup()
        Table1.Body.SetCellContent(16, 6, TextBox126)
        Table1.Body.SetCellContent(17, 1, TextBox128)
        Table1.Body.SetCellContent(17, 2, TextBox129)
        Table1.Body.SetCellContent(17, 5, TextBox132)
        Table1.Body.SetCellContent(17, 6, TextBox133)
        Table1.Body.SetCellContent(18, 1, TextBox135)
        Table1.Body.SetCellContent(18, 2, TextBox136)
        Table1.Body.SetCellContent(18, 5, TextBox139)
        Table1.Body.SetCellContent(18, 6, TextBox140)
        Table1.Body.SetCellContent(19, 1, TextBox142)
        Table1.Body.SetCellContent(19, 2, TextBox143)
        Table1.Body.SetCellContent(19, 5, TextBox146)
        Table1.Body.SetCellContent(19, 6, TextBox147)
        Table1.Body.SetCellContent(20, 1, TextBox149)
        Table1.Body.SetCellContent(20, 2, TextBox150)
        Table1.Body.SetCellContent(20, 5, TextBox153)
        Table1.Body.SetCellContent(21, 1, TextBox156)
        Table1.Body.SetCellContent(21, 2, TextBox157)
        Table1.Body.SetCellContent(21, 4, TextBox159)
        Table1.Body.SetCellContent(21, 5, TextBox160)
        Table1.Body.SetCellContent(21, 6, TextBox161)
        Table1.Body.SetCellContent(22, 1, TextBox163)
        Table1.Body.SetCellContent(22, 2, TextBox164)
        Table1.Body.SetCellContent(22, 4, TextBox166)
        Table1.Body.SetCellContent(22, 5, TextBox167)
        Table1.Body.SetCellContent(22, 6, TextBox168)
        Table1.Body.SetCellContent(23, 2, TextBox171)
        Table1.Body.SetCellContent(23, 5, TextBox174)
        Table1.Body.SetCellContent(23, 6, TextBox175)
        Table1.Body.SetCellContent(24, 1, TextBox177)
        Table1.Body.SetCellContent(24, 2, TextBox178)
        Table1.Body.SetCellContent(24, 5, TextBox181)
        Table1.Body.SetCellContent(24, 6, TextBox182)
        Table1.Body.SetCellContent(25, 1, TextBox184)
        Table1.Body.SetCellContent(25, 2, TextBox185)
        Table1.Body.SetCellContent(25, 5, TextBox188)
        Table1.Body.SetCellContent(31, 1, TextBox191)
        Table1.Body.SetCellContent(31, 2, TextBox192)
        Table1.Body.SetCellContent(31, 5, TextBox195)
        Table1.Body.SetCellContent(31, 6, TextBox196)
        Table1.Body.SetCellContent(39, 0, TextBox197)
        Table1.Body.SetCellContent(39, 1, TextBox198)
        Table1.Body.SetCellContent(39, 4, TextBox201)
        Table1.Body.SetCellContent(39, 5, TextBox202)
        Table1.Body.SetCellContent(39, 6, TextBox203)
        Table1.Body.SetCellContent(3, 0, TextBox267)
        Table1.Body.SetCellContent(4, 0, TextBox36)
        Table1.Body.SetCellContent(5, 0, TextBox43)
        Table1.Body.SetCellContent(6, 0, TextBox50)
        Table1.Body.SetCellContent(7, 0, TextBox57)
        Table1.Body.SetCellContent(8, 0, TextBox64)
        Table1.Body.SetCellContent(0, 3, TextBox190)
        Table1.Body.SetCellContent(1, 3, TextBox13)
        Table1.Body.SetCellContent(2, 3, TextBox23)
        Table1.Body.SetCellContent(3, 3, TextBox32)
        Table1.Body.SetCellContent(4, 3, TextBox39)
        Table1.Body.SetCellContent(5, 3, TextBox46)
        Table1.Body.SetCellContent(6, 3, TextBox53)
        Table1.Body.SetCellContent(7, 3, TextBox60)
        Table1.Body.SetCellContent(8, 3, TextBox67)
        Table1.Body.SetCellContent(9, 3, TextBox81)
        Table1.Body.SetCellContent(10, 3, TextBox74)
        Table1.Body.SetCellContent(11, 3, TextBox88)
        Table1.Body.SetCellContent(12, 3, TextBox95)
        Table1.Body.SetCellContent(32, 2, TextBox205)
        Table1.Body.SetCellContent(32, 5, TextBox208)
        Table1.Body.SetCellContent(33, 2, TextBox212)
        Table1.Body.SetCellContent(33, 4, TextBox214)
        Table1.Body.SetCellContent(33, 5, TextBox215)
        Table1.Body.SetCellContent(33, 6, TextBox216)
        Table1.Body.SetCellContent(35, 1, TextBox225)
        Table1.Body.SetCellContent(35, 2, TextBox226)
        Table1.Body.SetCellContent(36, 2, TextBox233)
        Table1.Body.SetCellContent(36, 5, TextBox236)
        Table1.Body.SetCellContent(36, 6, TextBox237)
        Table1.Body.SetCellContent(37, 2, TextBox240)
        Table1.Body.SetCellContent(37, 5, TextBox243)
        Table1.Body.SetCellContent(37, 6, TextBox244)
        Table1.Body.SetCellContent(38, 4, TextBox249)
        Table1.Body.SetCellContent(38, 5, TextBox250)
        Table1.Body.SetCellContent(38, 6, TextBox251)
        Table1.Body.SetCellContent(33, 3, TextBox206)
        Table1.Body.SetCellContent(38, 3, TextBox234)
        Table1.Body.SetCellContent(39, 3, TextBox241)
        Table1.Body.SetCellContent(38, 0, TextBox193)
        Table1.Body.SetCellContent(37, 0, TextBox245)
        Table1.Body.SetCellContent(36, 0, TextBox238)
        Table1.Body.SetCellContent(35, 0, TextBox231)
        Table1.Body.SetCellContent(34, 0, TextBox224)
        Table1.Body.SetCellContent(33, 0, TextBox217)
        Table1.Body.SetCellContent(32, 0, TextBox210)
        Table1.Body.SetCellContent(31, 0, TextBox200)
        Table1.Body.SetCellContent(25, 0, TextBox183)
        Table1.Body.SetCellContent(24, 0, TextBox169)
        Table1.Body.SetCellContent(23, 0, TextBox176)
        Table1.Body.SetCellContent(22, 0, TextBox162)
        Table1.Body.SetCellContent(21, 0, TextBox155)
        Table1.Body.SetCellContent(20, 0, TextBox141)
        Table1.Body.SetCellContent(19, 0, TextBox148)
        Table1.Body.SetCellContent(18, 0, TextBox134)
        Table1.Body.SetCellContent(17, 0, TextBox127)
        Table1.Body.SetCellContent(9, 0, TextBox120)
        Table1.Body.SetCellContent(11, 0, TextBox71)
        Table1.Body.SetCellContent(10, 0, TextBox85)
        Table1.Body.SetCellContent(12, 0, TextBox78)
        Table1.Body.SetCellContent(14, 1, TextBox253)
        Table1.Body.SetCellContent(14, 2, TextBox254)
        Table1.Body.SetCellContent(14, 5, TextBox257)
        Table1.Body.SetCellContent(14, 6, TextBox258)
        Table1.Body.SetCellContent(13, 0, TextBox259)
        Table1.Body.SetCellContent(14, 0, TextBox99)
        Table1.Body.SetCellContent(15, 0, TextBox92)
        Table1.Body.SetCellContent(16, 0, TextBox106)
        Table1.Body.SetCellContent(35, 4, TextBox113)
        Table1.Body.SetCellContent(35, 5, TextBox228)
        Table1.Body.SetCellContent(35, 6, TextBox229)
        Table1.Body.SetCellContent(26, 0, txtDescricaoP47)
        Table1.Body.SetCellContent(26, 1, TextBox260)
        Table1.Body.SetCellContent(26, 2, TextBox261)
        Table1.Body.SetCellContent(26, 4, TextBox263)
        Table1.Body.SetCellContent(26, 5, TextBox264)
        Table1.Body.SetCellContent(26, 6, TextBox265)
        Table1.Body.SetCellContent(27, 1, TextBox262)
        Table1.Body.SetCellContent(27, 2, TextBox268)
        Table1.Body.SetCellContent(27, 5, TextBox271)
        Table1.Body.SetCellContent(27, 6, TextBox272)
        Table1.Body.SetCellContent(28, 2, TextBox275)
        Table1.Body.SetCellContent(28, 5, TextBox278)
        Table1.Body.SetCellContent(28, 6, TextBox279)
        Table1.Body.SetCellContent(29, 0, TextBox280)
        Table1.Body.SetCellContent(29, 2, TextBox282)
        Table1.Body.SetCellContent(29, 5, TextBox285)
        Table1.Body.SetCellContent(30, 0, TextBox287)
        Table1.Body.SetCellContent(30, 2, TextBox289)
        Table1.Body.SetCellContent(30, 4, TextBox291)
        Table1.Body.SetCellContent(30, 5, TextBox292)
        Table1.Body.SetCellContent(30, 6, TextBox293)
        Table1.Body.SetCellContent(27, 0, TextBox294)
        Table1.Body.SetCellContent(28, 0, TextBox158)
        Table1.Body.SetCellContent(26, 3, TextBox269)
        Table1.Body.SetCellContent(13, 3, TextBox109)
        Table1.Body.SetCellContent(14, 3, TextBox102)
        Table1.Body.SetCellContent(15, 3, TextBox230)
        Table1.Body.SetCellContent(16, 3, TextBox255)
        Table1.Body.SetCellContent(17, 3, TextBox116)
        Table1.Body.SetCellContent(18, 3, TextBox123)
        Table1.Body.SetCellContent(19, 3, TextBox130)
        Table1.Body.SetCellContent(20, 3, TextBox137)
        Table1.Body.SetCellContent(21, 3, TextBox144)
        Table1.Body.SetCellContent(22, 3, TextBox151)
        Table1.Body.SetCellContent(25, 3, TextBox179)
        Table1.Body.SetCellContent(24, 3, TextBox266)
        Table1.Body.SetCellContent(23, 3, TextBox172)
        Table1.Body.SetCellContent(27, 3, TextBox165)
        Table1.Body.SetCellContent(28, 3, TextBox283)
        Table1.Body.SetCellContent(29, 3, TextBox276)
        Table1.Body.SetCellContent(30, 3, TextBox290)
        Table1.Body.SetCellContent(31, 3, TextBox273)
        Table1.Body.SetCellContent(32, 3, TextBox186)
        Table1.Body.SetCellContent(34, 3, TextBox252)
        Table1.Body.SetCellContent(34, 4, TextBox213)
        Table1.Body.SetCellContent(34, 5, TextBox221)
        Table1.Body.SetCellContent(35, 3, TextBox223)
        Table1.Body.SetCellContent(36, 3, TextBox220)
        Table1.Body.SetCellContent(37, 3, TextBox227)
        Table1.Body.SetCellContent(2, 1, TextBox248)
        Table1.Body.SetCellContent(5, 1, TextBox30)
        Table1.Body.SetCellContent(10, 1, TextBox51)
        Table1.Body.SetCellContent(11, 1, TextBox86)
        Table1.Body.SetCellContent(13, 1, TextBox93)
        Table1.Body.SetCellContent(16, 1, TextBox107)
        Table1.Body.SetCellContent(23, 1, TextBox121)
        Table1.Body.SetCellContent(28, 1, TextBox170)
        Table1.Body.SetCellContent(29, 1, TextBox274)
        Table1.Body.SetCellContent(30, 1, TextBox281)
        Table1.Body.SetCellContent(32, 1, TextBox288)
        Table1.Body.SetCellContent(33, 1, TextBox204)
        Table1.Body.SetCellContent(34, 1, TextBox211)
        Table1.Body.SetCellContent(36, 1, TextBox218)
        Table1.Body.SetCellContent(37, 1, TextBox232)
        Table1.Body.SetCellContent(38, 1, TextBox239)
        Table1.Body.SetCellContent(11, 2, TextBox246)
        Table1.Body.SetCellContent(16, 2, TextBox94)
        Table1.Body.SetCellContent(34, 2, TextBox122)
        Table1.Body.SetCellContent(38, 2, TextBox219)
        Table1.Body.SetCellContent(39, 2, TextBox247)
        Table1.Body.SetCellContent(2, 4, TextBox199)
        Table1.Body.SetCellContent(4, 4, TextBox33)
        Table1.Body.SetCellContent(5, 4, TextBox47)
        Table1.Body.SetCellContent(7, 4, TextBox54)
        Table1.Body.SetCellContent(8, 4, TextBox68)
        Table1.Body.SetCellContent(9, 4, TextBox75)
        Table1.Body.SetCellContent(10, 4, TextBox82)
        Table1.Body.SetCellContent(14, 4, TextBox89)
        Table1.Body.SetCellContent(15, 4, TextBox256)
        Table1.Body.SetCellContent(16, 4, TextBox117)
        Table1.Body.SetCellContent(17, 4, TextBox124)
        Table1.Body.SetCellContent(18, 4, TextBox131)
        Table1.Body.SetCellContent(19, 4, TextBox138)
        Table1.Body.SetCellContent(20, 4, TextBox145)
        Table1.Body.SetCellContent(23, 4, TextBox152)
        Table1.Body.SetCellContent(24, 4, TextBox173)
        Table1.Body.SetCellContent(25, 4, TextBox180)
        Table1.Body.SetCellContent(27, 4, TextBox187)
        Table1.Body.SetCellContent(29, 4, TextBox277)
        Table1.Body.SetCellContent(28, 4, TextBox284)
        Table1.Body.SetCellContent(31, 4, TextBox270)
        Table1.Body.SetCellContent(32, 4, TextBox194)
        Table1.Body.SetCellContent(36, 4, TextBox207)
        Table1.Body.SetCellContent(37, 4, TextBox235)
        Table1.Body.SetCellContent(2, 5, TextBox242)
        Table1.Body.SetCellContent(34, 6, TextBox34)
        Table1.Body.SetCellContent(32, 6, TextBox222)
        Table1.Body.SetCellContent(29, 6, TextBox209)
        Table1.Body.SetCellContent(25, 6, TextBox286)
        Table1.Body.SetCellContent(20, 6, TextBox189)
        Table1.Body.SetCellContent(10, 6, TextBox154)
        Table1.Body.SetCellContent(5, 6, TextBox91)
        Table1.Body.SetCellContent(2, 6, TextBox56)

        TableGroup1.Name = "tableGroup"
        TableGroup1.ReportItem = TextBox6
        TableGroup3.Name = "group5"
        TableGroup3.ReportItem = TextBox21
        TableGroup4.Name = "group6"
        TableGroup4.ReportItem = TextBox22
        TableGroup2.ChildGroups.Add(TableGroup3)
        TableGroup2.ChildGroups.Add(TableGroup4)
        TableGroup2.Name = "tableGroup1"
        TableGroup2.ReportItem = TextBox8
        TableGroup5.Name = "group"
        TableGroup5.ReportItem = TextBox12
        TableGroup7.Name = "group8"
        TableGroup7.ReportItem = TextBox24
        TableGroup8.Name = "group9"
        TableGroup8.ReportItem = TextBox25
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.ChildGroups.Add(TableGroup8)
        TableGroup6.Name = "group1"
        TableGroup6.ReportItem = TextBox14
        TableGroup9.Name = "group3"
        TableGroup9.ReportItem = TextBox18
        'Table1
        Me.Table1.ColumnGroups.Add(TableGroup1)
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.ColumnGroups.Add(TableGroup5)
        Me.Table1.ColumnGroups.Add(TableGroup6)
        Me.Table1.ColumnGroups.Add(TableGroup9)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.TextBox9, Me.TextBox11, Me.TextBox15, Me.TextBox17, Me.TextBox19, Me.TextBox10, Me.TextBox16, Me.TextBox20, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox31, Me.TextBox37, Me.TextBox38, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox44, Me.TextBox45, Me.TextBox48, Me.TextBox49, Me.TextBox52, Me.TextBox55, Me.TextBox58, Me.TextBox59, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox65, Me.TextBox66, Me.TextBox69, Me.TextBox70, Me.TextBox72, Me.TextBox73, Me.TextBox76, Me.TextBox77, Me.TextBox79, Me.TextBox80, Me.TextBox83, Me.TextBox84, Me.TextBox87, Me.TextBox90, Me.TextBox96, Me.TextBox97, Me.TextBox98, Me.TextBox100, Me.TextBox101, Me.TextBox103, Me.TextBox104, Me.TextBox105, Me.TextBox108, Me.TextBox110, Me.TextBox111, Me.TextBox112, Me.TextBox114, Me.TextBox115, Me.TextBox118, Me.TextBox119, Me.TextBox125, Me.TextBox126, Me.TextBox128, Me.TextBox129, Me.TextBox132, Me.TextBox133, Me.TextBox135, Me.TextBox136, Me.TextBox139, Me.TextBox140, Me.TextBox142, Me.TextBox143, Me.TextBox146, Me.TextBox147, Me.TextBox149, Me.TextBox150, Me.TextBox153, Me.TextBox156, Me.TextBox157, Me.TextBox159, Me.TextBox160, Me.TextBox161, Me.TextBox163, Me.TextBox164, Me.TextBox166, Me.TextBox167, Me.TextBox168, Me.TextBox171, Me.TextBox174, Me.TextBox175, Me.TextBox177, Me.TextBox178, Me.TextBox181, Me.TextBox182, Me.TextBox184, Me.TextBox185, Me.TextBox188, Me.TextBox191, Me.TextBox192, Me.TextBox195, Me.TextBox196, Me.TextBox197, Me.TextBox198, Me.TextBox201, Me.TextBox202, Me.TextBox203, Me.TextBox267, Me.TextBox36, Me.TextBox43, Me.TextBox50, Me.TextBox57, Me.TextBox64, Me.TextBox190, Me.TextBox13, Me.TextBox23, Me.TextBox32, Me.TextBox39, Me.TextBox46, Me.TextBox53, Me.TextBox60, Me.TextBox67, Me.TextBox81, Me.TextBox74, Me.TextBox88, Me.TextBox95, Me.TextBox205, Me.TextBox208, Me.TextBox212, Me.TextBox214, Me.TextBox215, Me.TextBox216, Me.TextBox225, Me.TextBox226, Me.TextBox233, Me.TextBox236, Me.TextBox237, Me.TextBox240, Me.TextBox243, Me.TextBox244, Me.TextBox249, Me.TextBox250, Me.TextBox251, Me.TextBox206, Me.TextBox234, Me.TextBox241, Me.TextBox193, Me.TextBox245, Me.TextBox238, Me.TextBox231, Me.TextBox224, Me.TextBox217, Me.TextBox210, Me.TextBox200, Me.TextBox183, Me.TextBox169, Me.TextBox176, Me.TextBox162, Me.TextBox155, Me.TextBox141, Me.TextBox148, Me.TextBox134, Me.TextBox127, Me.TextBox120, Me.TextBox71, Me.TextBox85, Me.TextBox78, Me.TextBox253, Me.TextBox254, Me.TextBox257, Me.TextBox258, Me.TextBox259, Me.TextBox99, Me.TextBox92, Me.TextBox106, Me.TextBox113, Me.TextBox228, Me.TextBox229, Me.txtDescricaoP47, Me.TextBox260, Me.TextBox261, Me.TextBox263, Me.TextBox264, Me.TextBox265, Me.TextBox262, Me.TextBox268, Me.TextBox271, Me.TextBox272, Me.TextBox275, Me.TextBox278, Me.TextBox279, Me.TextBox280, Me.TextBox282, Me.TextBox285, Me.TextBox287, Me.TextBox289, Me.TextBox291, Me.TextBox292, Me.TextBox293, Me.TextBox294, Me.TextBox158, Me.TextBox269, Me.TextBox109, Me.TextBox102, Me.TextBox230, Me.TextBox255, Me.TextBox116, Me.TextBox123, Me.TextBox130, Me.TextBox137, Me.TextBox144, Me.TextBox151, Me.TextBox179, Me.TextBox266, Me.TextBox172, Me.TextBox165, Me.TextBox283, Me.TextBox276, Me.TextBox290, Me.TextBox273, Me.TextBox186, Me.TextBox252, Me.TextBox213, Me.TextBox221, Me.TextBox223, Me.TextBox220, Me.TextBox227, Me.TextBox248, Me.TextBox30, Me.TextBox51, Me.TextBox86, Me.TextBox93, Me.TextBox107, Me.TextBox121, Me.TextBox170, Me.TextBox274, Me.TextBox281, Me.TextBox288, Me.TextBox204, Me.TextBox211, Me.TextBox218, Me.TextBox232, Me.TextBox239, Me.TextBox246, Me.TextBox94, Me.TextBox122, Me.TextBox219, Me.TextBox247, Me.TextBox199, Me.TextBox33, Me.TextBox47, Me.TextBox54, Me.TextBox68, Me.TextBox75, Me.TextBox82, Me.TextBox89, Me.TextBox256, Me.TextBox117, Me.TextBox124, Me.TextBox131, Me.TextBox138, Me.TextBox145, Me.TextBox152, Me.TextBox173, Me.TextBox180, Me.TextBox187, Me.TextBox277, Me.TextBox284, Me.TextBox270, Me.TextBox194, Me.TextBox207, Me.TextBox235, Me.TextBox242, Me.TextBox34, Me.TextBox222, Me.TextBox209, Me.TextBox286, Me.TextBox189, Me.TextBox154, Me.TextBox91, Me.TextBox56, Me.TextBox6, Me.TextBox8, Me.TextBox21, Me.TextBox22, Me.TextBox12, Me.TextBox14, Me.TextBox24, Me.TextBox25, Me.TextBox18})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Table1.Name = "Table1"
        'group2
        TableGroup11.Name = "group2"
        'group4
        TableGroup12.Name = "group4"
        'group7
        TableGroup13.Name = "group7"
        'group10
        TableGroup14.Name = "group10"
        'group11
        TableGroup15.Name = "group11"
        'group12
        TableGroup16.Name = "group12"
        'group13
        TableGroup17.Name = "group13"
        'group14
        TableGroup18.Name = "group14"
        'group15
        TableGroup19.Name = "group15"
        'group16
        TableGroup20.Name = "group16"
        'group17
        TableGroup21.Name = "group17"
        'group18
        TableGroup22.Name = "group18"
        'group19
        TableGroup23.Name = "group19"
        'group20
        TableGroup24.Name = "group20"
        'group41
        TableGroup25.Name = "group41"
        'group21
        TableGroup26.Name = "group21"
        'group22
        TableGroup27.Name = "group22"
        'group23
        TableGroup28.Name = "group23"
        'group24
        TableGroup29.Name = "group24"
        'group25
        TableGroup30.Name = "group25"
        'group26
        TableGroup31.Name = "group26"
        'group27
        TableGroup32.Name = "group27"
        'group28
        TableGroup33.Name = "group28"
        'group29
        TableGroup34.Name = "group29"
        'group30
        TableGroup35.Name = "group30"
        'group31
        TableGroup36.Name = "group31"
        'group42
        TableGroup37.Name = "group42"
        'group43
        TableGroup38.Name = "group43"
        'group44
        TableGroup39.Name = "group44"
        'group45
        TableGroup40.Name = "group45"
        'group46
        TableGroup41.Name = "group46"
        'group32
        TableGroup42.Name = "group32"
        'group34
        TableGroup43.Name = "group34"
        'group35
        TableGroup44.Name = "group35"
        'group36
        TableGroup45.Name = "group36"
        'group37
        TableGroup46.Name = "group37"
        'group38
        TableGroup47.Name = "group38"
        'group39
        TableGroup48.Name = "group39"
        'group40
        TableGroup49.Name = "group40"
        'group33
        TableGroup50.Name = "group33"
        'detailTableGroup
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.ChildGroups.Add(TableGroup12)
        TableGroup10.ChildGroups.Add(TableGroup13)
        TableGroup10.ChildGroups.Add(TableGroup14)
        TableGroup10.ChildGroups.Add(TableGroup15)
        TableGroup10.ChildGroups.Add(TableGroup16)
        TableGroup10.ChildGroups.Add(TableGroup17)
        TableGroup10.ChildGroups.Add(TableGroup18)
        TableGroup10.ChildGroups.Add(TableGroup19)
        TableGroup10.ChildGroups.Add(TableGroup20)
        TableGroup10.ChildGroups.Add(TableGroup21)
        TableGroup10.ChildGroups.Add(TableGroup22)
        TableGroup10.ChildGroups.Add(TableGroup23)
        TableGroup10.ChildGroups.Add(TableGroup24)
        TableGroup10.ChildGroups.Add(TableGroup25)
        TableGroup10.ChildGroups.Add(TableGroup26)
        TableGroup10.ChildGroups.Add(TableGroup27)
        TableGroup10.ChildGroups.Add(TableGroup28)
        TableGroup10.ChildGroups.Add(TableGroup29)
        TableGroup10.ChildGroups.Add(TableGroup30)
        TableGroup10.ChildGroups.Add(TableGroup31)
        TableGroup10.ChildGroups.Add(TableGroup32)
        TableGroup10.ChildGroups.Add(TableGroup33)
        TableGroup10.ChildGroups.Add(TableGroup34)
        TableGroup10.ChildGroups.Add(TableGroup35)
        TableGroup10.ChildGroups.Add(TableGroup36)
        TableGroup10.ChildGroups.Add(TableGroup37)
        TableGroup10.ChildGroups.Add(TableGroup38)
        TableGroup10.ChildGroups.Add(TableGroup39)
        TableGroup10.ChildGroups.Add(TableGroup40)
        TableGroup10.ChildGroups.Add(TableGroup41)
        TableGroup10.ChildGroups.Add(TableGroup42)
        TableGroup10.ChildGroups.Add(TableGroup43)
        TableGroup10.ChildGroups.Add(TableGroup44)
        TableGroup10.ChildGroups.Add(TableGroup45)
        TableGroup10.ChildGroups.Add(TableGroup46)
        TableGroup10.ChildGroups.Add(TableGroup47)
        TableGroup10.ChildGroups.Add(TableGroup48)
        TableGroup10.ChildGroups.Add(TableGroup49)
        TableGroup10.ChildGroups.Add(TableGroup50)
        TableGroup10.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup10.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup10)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99614715576172R), Telerik.Reporting.Drawing.Unit.Cm(21.399999618530273R))
        Me.Table1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        'TextBox7
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.588124752044678R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox7.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Color = System.Drawing.Color.Gray
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "SALDO DA GERÊNCIA ANTERIOR"
        'TextBox9
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox9.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox9.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        'TextBox11
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox11.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox11.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox11.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        'TextBox15
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox15.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox15.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox15.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.StyleName = ""
        'TextBox17
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox17.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox17.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox17.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.StyleName = ""
        'TextBox19
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6455210447311401R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox19.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox19.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.StyleName = ""
        'TextBox10
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.588124752044678R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox10.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox10.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.StyleName = ""
        Me.TextBox10.Value = "Em Cofre"
        'TextBox16
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox16.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox16.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox16.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.StyleName = ""
        Me.TextBox16.Value = "=Fields.P1"
        'TextBox20
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox20.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.Font.Bold = True
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox20.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox20.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.StyleName = ""
        'TextBox26
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox26.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox26.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox26.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.StyleName = ""
        'TextBox27
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox27.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.Font.Bold = True
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox27.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox27.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.StyleName = ""
        'TextBox28
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6455210447311401R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox28.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
    End Sub
End Class
End Namespace
