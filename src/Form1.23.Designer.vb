Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region "SG Cld Bev Lrtn"
    Friend WithEvents sg_lrnd As System.Windows.Forms.TextBox
    Friend WithEvents lblCldBevOptnl As System.Windows.Forms.Label
    Friend WithEvents opt As System.Windows.Forms.TextBox
    Friend WithEvents lblCldBevCarb As System.Windows.Forms.Label
    Friend WithEvents carb As System.Windows.Forms.TextBox
    Friend WithEvents lblCldBevNCarb As System.Windows.Forms.Label
    Friend WithEvents ncarb As System.Windows.Forms.TextBox
    Friend WithEvents lblCldBevTea As System.Windows.Forms.Label
    Friend WithEvents tea As System.Windows.Forms.TextBox
#End Region

#Region "SG Hot Bev LVIt, LKIt"
    Friend WithEvents gbHotBev As System.Windows.Forms.GroupBox
    Friend WithEvents Choclv As System.Windows.Forms.TextBox
    Friend WithEvents lblHtBevHotChoc As System.Windows.Forms.Label
    Friend WithEvents Choclk As System.Windows.Forms.TextBox
    Friend WithEvents lblHtBevCofLVIt As System.Windows.Forms.Label
    Friend WithEvents coflv As System.Windows.Forms.TextBox
    Friend WithEvents lblHtBevCofLKIt As System.Windows.Forms.Label
    Friend WithEvents coflk As System.Windows.Forms.TextBox
#End Region

#Region "SG Ctr Cake Lrtn, Srtn"
    Friend WithEvents gbCaterCake As System.Windows.Forms.GroupBox
    Friend WithEvents lblCatCakeCustLgRc As System.Windows.Forms.Label
    Friend WithEvents ctr_cs_cake_lrec As System.Windows.Forms.TextBox
    Friend WithEvents lblCatCakeCustSmRc As System.Windows.Forms.Label
    Friend WithEvents ctr_cs_cake_srec As System.Windows.Forms.TextBox
    Friend WithEvents lblCatCakeCustLgRd As System.Windows.Forms.Label
    Friend WithEvents ctr_cs_cake_lrnd As System.Windows.Forms.TextBox
    Friend WithEvents lblCatCakeCustSmRd As System.Windows.Forms.Label
    Friend WithEvents ctr_cs_cake_srnd As System.Windows.Forms.TextBox
    Friend WithEvents lblCatCakeSignLgRc As System.Windows.Forms.Label
    Friend WithEvents ctr_sg_cake_lrec As System.Windows.Forms.TextBox
    Friend WithEvents lblCatCakeSignSmRc As System.Windows.Forms.Label
    Friend WithEvents ctr_sg_cake_srec As System.Windows.Forms.TextBox
    Friend WithEvents lblCatCakeSignLgRd As System.Windows.Forms.Label
    Friend WithEvents ctr_sg_cake_lrnd As System.Windows.Forms.TextBox
    Friend WithEvents lblCatCakeSignSmRd As System.Windows.Forms.Label
    Friend WithEvents ctr_sg_cake_srnd As System.Windows.Forms.TextBox
#End Region

#Region "SG Ctr Ice Cream Lcup, Scup, Gehut"
    Friend WithEvents lblCaterICMxIn As System.Windows.Forms.Label
    Friend WithEvents ctr_mix As System.Windows.Forms.TextBox
    Friend WithEvents lblCaterICLgPn As System.Windows.Forms.Label
    Friend WithEvents ctr_iclp As System.Windows.Forms.TextBox
    Friend WithEvents lblCaterICSmPn As System.Windows.Forms.Label
    Friend WithEvents ctr_icsp As System.Windows.Forms.TextBox
    Friend WithEvents lblCaterICGHIt As System.Windows.Forms.Label
    Friend WithEvents ctr_icgh As System.Windows.Forms.TextBox
#End Region

    Friend WithEvents lblCatCakeCust As System.Windows.Forms.Label
    Friend WithEvents lblCatCakeSign As System.Windows.Forms.Label
    Friend WithEvents lblCSatHome8oz As System.Windows.Forms.Label
    Friend WithEvents ctr_gg08 As System.Windows.Forms.TextBox
    Friend WithEvents lblCSatHome4oz As System.Windows.Forms.Label
    Friend WithEvents ctr_gg04 As System.Windows.Forms.TextBox

#Region "SG Other Soup Qrt, Bwl, Cup, Top, Gln"
    Friend WithEvents gbOtherSoup As System.Windows.Forms.GroupBox
    Friend WithEvents lblOtherSoupQrt As System.Windows.Forms.Label
    Friend WithEvents SoupQrt As System.Windows.Forms.TextBox
    Friend WithEvents lblOtherSoupBwl As System.Windows.Forms.Label
    Friend WithEvents SoupBwl As System.Windows.Forms.TextBox
    Friend WithEvents lblOtherSoupCup As System.Windows.Forms.Label
    Friend WithEvents SoupCup As System.Windows.Forms.TextBox
    Friend WithEvents lblOtherWaffleKid As System.Windows.Forms.Label
    Friend WithEvents KdWaf As System.Windows.Forms.TextBox
    Friend WithEvents lblOtherSoupCupTopp As System.Windows.Forms.Label
    Friend WithEvents SoupTop As System.Windows.Forms.TextBox
    Friend WithEvents lblOtherSoupCupGln As System.Windows.Forms.Label
    Friend WithEvents SoupGal As System.Windows.Forms.TextBox
    Friend WithEvents lblCSCSmth As System.Windows.Forms.Label
    Friend WithEvents lblShakes As System.Windows.Forms.Label
#End Region

#Region "SG Corn Syrp LVIt, LKIt, Shk LKIt, LVIt Labels/Textboxes"
    Friend WithEvents lblCSCSmLVIt As System.Windows.Forms.Label
    Friend WithEvents CSCsmlv As System.Windows.Forms.TextBox
    Friend WithEvents lblCSCSmLKIt As System.Windows.Forms.Label
    Friend WithEvents CSCsmlk As System.Windows.Forms.TextBox
    Friend WithEvents lblShkLKIt As System.Windows.Forms.Label
    Friend WithEvents shlk As System.Windows.Forms.TextBox
    Friend WithEvents lblShkLVIt As System.Windows.Forms.Label
    Friend WithEvents shlv As System.Windows.Forms.TextBox

#End Region

#Region "Misc Buttons & Labels"
    Friend WithEvents Button_Exit As System.Windows.Forms.Button
    Friend WithEvents lblCldBevPrice As System.Windows.Forms.Label
    Friend WithEvents pbIceCrmPrd As System.Windows.Forms.PictureBox
#End Region

End Class
