Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tcMenuOptions = New System.Windows.Forms.TabControl
        Me.TabPage_IceCream = New System.Windows.Forms.TabPage
        Me.gbSundaes = New System.Windows.Forms.GroupBox
        Me.gbSunTx = New System.Windows.Forms.GroupBox
        Me.rbSUNTxN = New System.Windows.Forms.RadioButton
        Me.rbSUNTxY = New System.Windows.Forms.RadioButton
        Me.lblSundae = New System.Windows.Forms.Label
        Me.Sundae = New System.Windows.Forms.TextBox
        Me.BANASPLT = New System.Windows.Forms.TextBox
        Me.lblBananaSplt = New System.Windows.Forms.Label
        Me.gbShakesSm = New System.Windows.Forms.GroupBox
        Me.gbShSmTx = New System.Windows.Forms.GroupBox
        Me.rbSHTxN = New System.Windows.Forms.RadioButton
        Me.rbSHTxY = New System.Windows.Forms.RadioButton
        Me.NRGZsmgh = New System.Windows.Forms.TextBox
        Me.lblNRGSmGHIt = New System.Windows.Forms.Label
        Me.NRGZsmlk = New System.Windows.Forms.TextBox
        Me.lblNRGSmLKIt = New System.Windows.Forms.Label
        Me.lblNRGZSmth = New System.Windows.Forms.Label
        Me.NRGZsmlv = New System.Windows.Forms.TextBox
        Me.lblNRGSmLVIt = New System.Windows.Forms.Label
        Me.lblShkAddtl = New System.Windows.Forms.Label
        Me.boost = New System.Windows.Forms.TextBox
        Me.lblAddtlBst = New System.Windows.Forms.Label
        Me.CSCsmgh = New System.Windows.Forms.TextBox
        Me.lblCSCSmGHIt = New System.Windows.Forms.Label
        Me.shgh = New System.Windows.Forms.TextBox
        Me.lblShkGHIt = New System.Windows.Forms.Label
        Me.lblShakes = New System.Windows.Forms.Label
        Me.shlv = New System.Windows.Forms.TextBox
        Me.lblShkLVIt = New System.Windows.Forms.Label
        Me.shlk = New System.Windows.Forms.TextBox
        Me.lblShkLKIt = New System.Windows.Forms.Label
        Me.CSCsmlk = New System.Windows.Forms.TextBox
        Me.lblCSCSmLKIt = New System.Windows.Forms.Label
        Me.lblCSCSmth = New System.Windows.Forms.Label
        Me.CSCsmlv = New System.Windows.Forms.TextBox
        Me.lblCSCSmLVIt = New System.Windows.Forms.Label
        Me.pbIceCrmPrd = New System.Windows.Forms.PictureBox
        Me.gbIceCream = New System.Windows.Forms.GroupBox
        Me.gbICTx = New System.Windows.Forms.GroupBox
        Me.rbICTxN = New System.Windows.Forms.RadioButton
        Me.rbICTxY = New System.Windows.Forms.RadioButton
        Me.lblICSignature = New System.Windows.Forms.Label
        Me.lblICCreate = New System.Windows.Forms.Label
        Me.lblICPlain = New System.Windows.Forms.Label
        Me.lblICMixIns = New System.Windows.Forms.Label
        Me.mix = New System.Windows.Forms.TextBox
        Me.lblICSIGNGHIt = New System.Windows.Forms.Label
        Me.sggh = New System.Windows.Forms.TextBox
        Me.lblICSIGNLVIt = New System.Windows.Forms.Label
        Me.sglv = New System.Windows.Forms.TextBox
        Me.lblICSIGNLKIt = New System.Windows.Forms.Label
        Me.sglk = New System.Windows.Forms.TextBox
        Me.lblICSIGNKd = New System.Windows.Forms.Label
        Me.lblICCRTGHIt = New System.Windows.Forms.Label
        Me.sgkd = New System.Windows.Forms.TextBox
        Me.crgh = New System.Windows.Forms.TextBox
        Me.lblICCRTLVIt = New System.Windows.Forms.Label
        Me.crlv = New System.Windows.Forms.TextBox
        Me.lblICCRTLKIt = New System.Windows.Forms.Label
        Me.lblICPLNGHIt = New System.Windows.Forms.Label
        Me.crlk = New System.Windows.Forms.TextBox
        Me.ICGH = New System.Windows.Forms.TextBox
        Me.lblICCRTKd = New System.Windows.Forms.Label
        Me.lblICPlnLVIt = New System.Windows.Forms.Label
        Me.crkd = New System.Windows.Forms.TextBox
        Me.ICLV = New System.Windows.Forms.TextBox
        Me.lblICPlnLKIt = New System.Windows.Forms.Label
        Me.ICLK = New System.Windows.Forms.TextBox
        Me.lblICPlnKD = New System.Windows.Forms.Label
        Me.ICKD = New System.Windows.Forms.TextBox
        Me.TabPage_Cakes = New System.Windows.Forms.TabPage
        Me.gbPie = New System.Windows.Forms.GroupBox
        Me.lblSpclPie = New System.Windows.Forms.Label
        Me.SpclPie = New System.Windows.Forms.TextBox
        Me.gbPieTx = New System.Windows.Forms.GroupBox
        Me.rbPieTxN = New System.Windows.Forms.RadioButton
        Me.rbPieTxY = New System.Windows.Forms.RadioButton
        Me.lblPie = New System.Windows.Forms.Label
        Me.Pie = New System.Windows.Forms.TextBox
        Me.gbCakeAddOn = New System.Windows.Forms.GroupBox
        Me.gbCakeAddTx = New System.Windows.Forms.GroupBox
        Me.rbCakeAddTxN = New System.Windows.Forms.RadioButton
        Me.rbCakeAddTxY = New System.Windows.Forms.RadioButton
        Me.lblToy = New System.Windows.Forms.Label
        Me.Toys = New System.Windows.Forms.TextBox
        Me.lblCandles = New System.Windows.Forms.Label
        Me.Candles = New System.Windows.Forms.TextBox
        Me.pbCakes = New System.Windows.Forms.PictureBox
        Me.gbCakes = New System.Windows.Forms.GroupBox
        Me.lblThemeIssue = New System.Windows.Forms.Label
        Me.gbCakesTx = New System.Windows.Forms.GroupBox
        Me.rbCakeTxN = New System.Windows.Forms.RadioButton
        Me.rbCakeTxY = New System.Windows.Forms.RadioButton
        Me.lblThmPet = New System.Windows.Forms.Label
        Me.th_petite = New System.Windows.Forms.TextBox
        Me.lblBDayPet = New System.Windows.Forms.Label
        Me.br_petite = New System.Windows.Forms.TextBox
        Me.lblBDayLgRc = New System.Windows.Forms.Label
        Me.br_lrec = New System.Windows.Forms.TextBox
        Me.lblBDaySmRd = New System.Windows.Forms.Label
        Me.br_srnd = New System.Windows.Forms.TextBox
        Me.lblCakesBirthday = New System.Windows.Forms.Label
        Me.lblCakesTheme = New System.Windows.Forms.Label
        Me.lblCakesCustom = New System.Windows.Forms.Label
        Me.lblCakesSign = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Tax_Cakes = New System.Windows.Forms.ComboBox
        Me.lblBDaySmRc = New System.Windows.Forms.Label
        Me.lblThmLgRc = New System.Windows.Forms.Label
        Me.br_srec = New System.Windows.Forms.TextBox
        Me.lblCustLgRc = New System.Windows.Forms.Label
        Me.lblBDayLgRd = New System.Windows.Forms.Label
        Me.th_lrec = New System.Windows.Forms.TextBox
        Me.br_lrnd = New System.Windows.Forms.TextBox
        Me.lblSignLgRc = New System.Windows.Forms.Label
        Me.lblThmSmRc = New System.Windows.Forms.Label
        Me.cs_lrec = New System.Windows.Forms.TextBox
        Me.th_srec = New System.Windows.Forms.TextBox
        Me.sg_lrec = New System.Windows.Forms.TextBox
        Me.lblThmLgRd = New System.Windows.Forms.Label
        Me.lblCustSmRc = New System.Windows.Forms.Label
        Me.th_lrnd = New System.Windows.Forms.TextBox
        Me.lblSignSmRc = New System.Windows.Forms.Label
        Me.lblThmSmRd = New System.Windows.Forms.Label
        Me.cs_srec = New System.Windows.Forms.TextBox
        Me.th_srnd = New System.Windows.Forms.TextBox
        Me.sg_srec = New System.Windows.Forms.TextBox
        Me.lblCustLgRd = New System.Windows.Forms.Label
        Me.lblSignLgRd = New System.Windows.Forms.Label
        Me.cs_lrnd = New System.Windows.Forms.TextBox
        Me.sg_lrnd = New System.Windows.Forms.TextBox
        Me.lblCustSmRd = New System.Windows.Forms.Label
        Me.lblSignSmRd = New System.Windows.Forms.Label
        Me.cs_srnd = New System.Windows.Forms.TextBox
        Me.sg_srnd = New System.Windows.Forms.TextBox
        Me.lblCustPet = New System.Windows.Forms.Label
        Me.lblSignPet = New System.Windows.Forms.Label
        Me.cs_pet = New System.Windows.Forms.TextBox
        Me.sg_pet = New System.Windows.Forms.TextBox
        Me.TabPage_Drinks = New System.Windows.Forms.TabPage
        Me.gbHotBevMisc = New System.Windows.Forms.GroupBox
        Me.gbHtBvAddOnTx = New System.Windows.Forms.GroupBox
        Me.rbHtBvAddOnTxN = New System.Windows.Forms.RadioButton
        Me.rbHtBvAddOnTxY = New System.Windows.Forms.RadioButton
        Me.lblHtBevAddOnScoop = New System.Windows.Forms.Label
        Me.DrnkScoop = New System.Windows.Forms.TextBox
        Me.pbDrinks = New System.Windows.Forms.PictureBox
        Me.gbHotBev = New System.Windows.Forms.GroupBox
        Me.IcCofFlGh = New System.Windows.Forms.TextBox
        Me.lblHtBevIcedCoffeeFlavored = New System.Windows.Forms.Label
        Me.IcCofFlLv = New System.Windows.Forms.TextBox
        Me.IcCofFlLk = New System.Windows.Forms.TextBox
        Me.BlCofFlGh = New System.Windows.Forms.TextBox
        Me.lblHtBevBlndCoffeeFlavored = New System.Windows.Forms.Label
        Me.BlCofFlLv = New System.Windows.Forms.TextBox
        Me.BlCofFlLk = New System.Windows.Forms.TextBox
        Me.Label388 = New System.Windows.Forms.Label
        Me.IcCofRgGh = New System.Windows.Forms.TextBox
        Me.lblHtBevIcedCoffeeReg = New System.Windows.Forms.Label
        Me.Label390 = New System.Windows.Forms.Label
        Me.IcCofRgLv = New System.Windows.Forms.TextBox
        Me.Label391 = New System.Windows.Forms.Label
        Me.IcCofRgLk = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.BlCofRgGh = New System.Windows.Forms.TextBox
        Me.lblHtBevBlndCoffeeReg = New System.Windows.Forms.Label
        Me.Label386 = New System.Windows.Forms.Label
        Me.BlCofRgLv = New System.Windows.Forms.TextBox
        Me.Label387 = New System.Windows.Forms.Label
        Me.BlCofRgLk = New System.Windows.Forms.TextBox
        Me.lblHtBevHtChcGHIt = New System.Windows.Forms.Label
        Me.Chocgh = New System.Windows.Forms.TextBox
        Me.lblHtBevCofGHIt = New System.Windows.Forms.Label
        Me.cofgh = New System.Windows.Forms.TextBox
        Me.gbHtBvTx = New System.Windows.Forms.GroupBox
        Me.rbHtBvTxN = New System.Windows.Forms.RadioButton
        Me.rbHtBvTxY = New System.Windows.Forms.RadioButton
        Me.lblHtBevHtChcLVIt = New System.Windows.Forms.Label
        Me.lblHtBevHtChcLKIt = New System.Windows.Forms.Label
        Me.lblHtBevCoffee = New System.Windows.Forms.Label
        Me.Choclv = New System.Windows.Forms.TextBox
        Me.lblHtBevHotChoc = New System.Windows.Forms.Label
        Me.Choclk = New System.Windows.Forms.TextBox
        Me.lblHtBevCofLVIt = New System.Windows.Forms.Label
        Me.coflv = New System.Windows.Forms.TextBox
        Me.lblHtBevCofLKIt = New System.Windows.Forms.Label
        Me.coflk = New System.Windows.Forms.TextBox
        Me.gbColdBev = New System.Windows.Forms.GroupBox
        Me.gbCldBevOptBtl = New System.Windows.Forms.GroupBox
        Me.rbCldBevOptBtlN = New System.Windows.Forms.RadioButton
        Me.rbCldBevOptBtlY = New System.Windows.Forms.RadioButton
        Me.gbCldBevNCarbBtl = New System.Windows.Forms.GroupBox
        Me.rbCldBevNCarbBtlN = New System.Windows.Forms.RadioButton
        Me.rbCldBevNCarbBtlY = New System.Windows.Forms.RadioButton
        Me.gbCldBevCarbBtl = New System.Windows.Forms.GroupBox
        Me.rbCldBevCarbBtlN = New System.Windows.Forms.RadioButton
        Me.rbCldBevCarbBtlY = New System.Windows.Forms.RadioButton
        Me.gbCldBevSodaBtl = New System.Windows.Forms.GroupBox
        Me.rbCldBevSodaBtlN = New System.Windows.Forms.RadioButton
        Me.rbCldBevSodaBtlY = New System.Windows.Forms.RadioButton
        Me.gbCldBevTeaBtl = New System.Windows.Forms.GroupBox
        Me.rbCldBevTeaBtlN = New System.Windows.Forms.RadioButton
        Me.rbCldBevTeaBtlY = New System.Windows.Forms.RadioButton
        Me.gbCldBevOptTx = New System.Windows.Forms.GroupBox
        Me.rbCldBevOptTxN = New System.Windows.Forms.RadioButton
        Me.rbCldBevOptTxY = New System.Windows.Forms.RadioButton
        Me.gbCldBevTeaTx = New System.Windows.Forms.GroupBox
        Me.rbCldBevTeaTxN = New System.Windows.Forms.RadioButton
        Me.rbCldBevTeaTxY = New System.Windows.Forms.RadioButton
        Me.gbCldBevCarbTx = New System.Windows.Forms.GroupBox
        Me.rbCldBevCarbTxN = New System.Windows.Forms.RadioButton
        Me.rbCldBevCarbTxY = New System.Windows.Forms.RadioButton
        Me.gbCldBevSodaTx = New System.Windows.Forms.GroupBox
        Me.rbCldBevSodaTxN = New System.Windows.Forms.RadioButton
        Me.rbCldBevSodaTxY = New System.Windows.Forms.RadioButton
        Me.gbCldBevNCarbTx = New System.Windows.Forms.GroupBox
        Me.rbCldBevNCarbTxN = New System.Windows.Forms.RadioButton
        Me.rbCldBevNCarbTxY = New System.Windows.Forms.RadioButton
        Me.gbCldBevWtrBtl = New System.Windows.Forms.GroupBox
        Me.rbCldBevWtrBtlN = New System.Windows.Forms.RadioButton
        Me.rbCldBevWtrBtlY = New System.Windows.Forms.RadioButton
        Me.gbCldBevWtrTx = New System.Windows.Forms.GroupBox
        Me.rbCldBevWtrTxN = New System.Windows.Forms.RadioButton
        Me.rbCldBevWtrTxY = New System.Windows.Forms.RadioButton
        Me.lblCldBevBtlDep = New System.Windows.Forms.Label
        Me.BtlDeposit = New System.Windows.Forms.TextBox
        Me.lblCldBevPrice = New System.Windows.Forms.Label
        Me.lblCldBevOptnl = New System.Windows.Forms.Label
        Me.opt = New System.Windows.Forms.TextBox
        Me.lblCldBevCarb = New System.Windows.Forms.Label
        Me.carb = New System.Windows.Forms.TextBox
        Me.lblCldBevNCarb = New System.Windows.Forms.Label
        Me.ncarb = New System.Windows.Forms.TextBox
        Me.lblCldBevTea = New System.Windows.Forms.Label
        Me.tea = New System.Windows.Forms.TextBox
        Me.lblCldBevSoda = New System.Windows.Forms.Label
        Me.soda = New System.Windows.Forms.TextBox
        Me.lblCldBevWtr = New System.Windows.Forms.Label
        Me.water = New System.Windows.Forms.TextBox
        Me.TabPage_Catering = New System.Windows.Forms.TabPage
        Me.gbCSAtHome = New System.Windows.Forms.GroupBox
        Me.gbCSAtHomeTx = New System.Windows.Forms.GroupBox
        Me.rbCSAtHomeTxN = New System.Windows.Forms.RadioButton
        Me.rbCSAtHomeTxY = New System.Windows.Forms.RadioButton
        Me.ctr_gg32 = New System.Windows.Forms.TextBox
        Me.ctr_gg04 = New System.Windows.Forms.TextBox
        Me.lblCSatHome32oz = New System.Windows.Forms.Label
        Me.lblCSatHome4oz = New System.Windows.Forms.Label
        Me.ctr_gg08 = New System.Windows.Forms.TextBox
        Me.lblCSatHome8oz = New System.Windows.Forms.Label
        Me.gbToGoIC = New System.Windows.Forms.GroupBox
        Me.gbToGoICTx = New System.Windows.Forms.GroupBox
        Me.rbToGoICTxN = New System.Windows.Forms.RadioButton
        Me.rbToGoICTxY = New System.Windows.Forms.RadioButton
        Me.lblToGoClCt = New System.Windows.Forms.Label
        Me.lblToGoClCtGHIt = New System.Windows.Forms.Label
        Me.ctr_ccgh = New System.Windows.Forms.TextBox
        Me.lblToGoClCtLVIt = New System.Windows.Forms.Label
        Me.ctr_cclv = New System.Windows.Forms.TextBox
        Me.lblToGoClCtLKIt = New System.Windows.Forms.Label
        Me.ctr_cclk = New System.Windows.Forms.TextBox
        Me.lblToGoClCtKd = New System.Windows.Forms.Label
        Me.ctr_cckd = New System.Windows.Forms.TextBox
        Me.lblToGoSign = New System.Windows.Forms.Label
        Me.lblToGoSignEvBdy = New System.Windows.Forms.Label
        Me.sgeb = New System.Windows.Forms.TextBox
        Me.lblToGoSignOurs = New System.Windows.Forms.Label
        Me.sgor = New System.Windows.Forms.TextBox
        Me.lblToGoSignMine = New System.Windows.Forms.Label
        Me.sgmn = New System.Windows.Forms.TextBox
        Me.lblToGoCreate = New System.Windows.Forms.Label
        Me.lblToGoPlain = New System.Windows.Forms.Label
        Me.lblToGoCreateEvBdy = New System.Windows.Forms.Label
        Me.creb = New System.Windows.Forms.TextBox
        Me.lblToGoCreateOurs = New System.Windows.Forms.Label
        Me.cror = New System.Windows.Forms.TextBox
        Me.lblToGoCreateMine = New System.Windows.Forms.Label
        Me.crmn = New System.Windows.Forms.TextBox
        Me.lblToGoPlainEvBdy = New System.Windows.Forms.Label
        Me.ICEB = New System.Windows.Forms.TextBox
        Me.lblToGoPlainOurs = New System.Windows.Forms.Label
        Me.ICOR = New System.Windows.Forms.TextBox
        Me.lblToGoPlainMine = New System.Windows.Forms.Label
        Me.ICMN = New System.Windows.Forms.TextBox
        Me.pbToGo = New System.Windows.Forms.PictureBox
        Me.gbCaterCake = New System.Windows.Forms.GroupBox
        Me.gbCaterCakeTx = New System.Windows.Forms.GroupBox
        Me.rbCaterCakeTxN = New System.Windows.Forms.RadioButton
        Me.rbCaterCakeTxY = New System.Windows.Forms.RadioButton
        Me.lblCatCakeAdd = New System.Windows.Forms.Label
        Me.lblCatCakeCust = New System.Windows.Forms.Label
        Me.lblCatCakeSign = New System.Windows.Forms.Label
        Me.lblCatCakeCustLgRc = New System.Windows.Forms.Label
        Me.ctr_cs_cake_lrec = New System.Windows.Forms.TextBox
        Me.lblCatCakeCustSmRc = New System.Windows.Forms.Label
        Me.ctr_cs_cake_srec = New System.Windows.Forms.TextBox
        Me.lblCatCakeCustLgRd = New System.Windows.Forms.Label
        Me.ctr_cs_cake_lrnd = New System.Windows.Forms.TextBox
        Me.lblCatCakeCustSmRd = New System.Windows.Forms.Label
        Me.ctr_cs_cake_srnd = New System.Windows.Forms.TextBox
        Me.lblCatCakeSignLgRc = New System.Windows.Forms.Label
        Me.ctr_sg_cake_lrec = New System.Windows.Forms.TextBox
        Me.lblCatCakeSignSmRc = New System.Windows.Forms.Label
        Me.ctr_sg_cake_srec = New System.Windows.Forms.TextBox
        Me.lblCatCakeSignLgRd = New System.Windows.Forms.Label
        Me.ctr_sg_cake_lrnd = New System.Windows.Forms.TextBox
        Me.lblCatCakeSignSmRd = New System.Windows.Forms.Label
        Me.ctr_sg_cake_srnd = New System.Windows.Forms.TextBox
        Me.lblCatCakeSignPet = New System.Windows.Forms.Label
        Me.ctr_sg_cake_pet = New System.Windows.Forms.TextBox
        Me.gbCaterIC = New System.Windows.Forms.GroupBox
        Me.lblCaterICCookie = New System.Windows.Forms.Label
        Me.ctr_cookie = New System.Windows.Forms.TextBox
        Me.lblCaterICCupCake = New System.Windows.Forms.Label
        Me.ctr_cupcake = New System.Windows.Forms.TextBox
        Me.gbCaterICTx = New System.Windows.Forms.GroupBox
        Me.rbCaterICTxN = New System.Windows.Forms.RadioButton
        Me.rbCaterICTxY = New System.Windows.Forms.RadioButton
        Me.lblCaterIC = New System.Windows.Forms.Label
        Me.lblCaterICMxIn = New System.Windows.Forms.Label
        Me.ctr_mix = New System.Windows.Forms.TextBox
        Me.lblCaterICLgPn = New System.Windows.Forms.Label
        Me.ctr_iclp = New System.Windows.Forms.TextBox
        Me.lblCaterICSmPn = New System.Windows.Forms.Label
        Me.ctr_icsp = New System.Windows.Forms.TextBox
        Me.lblCaterICEvBdy = New System.Windows.Forms.Label
        Me.ctr_iceb = New System.Windows.Forms.TextBox
        Me.lblCaterICOurs = New System.Windows.Forms.Label
        Me.ctr_icor = New System.Windows.Forms.TextBox
        Me.lblCaterICMine = New System.Windows.Forms.Label
        Me.ctr_icmn = New System.Windows.Forms.TextBox
        Me.lblCaterICGHIt = New System.Windows.Forms.Label
        Me.ctr_icgh = New System.Windows.Forms.TextBox
        Me.lblCaterICLVIt = New System.Windows.Forms.Label
        Me.ctr_iclv = New System.Windows.Forms.TextBox
        Me.lblCaterICLKIt = New System.Windows.Forms.Label
        Me.Ctr_iclk = New System.Windows.Forms.TextBox
        Me.TabPage_Other = New System.Windows.Forms.TabPage
        Me.gbOtherJellyBelly = New System.Windows.Forms.GroupBox
        Me.lblOtherJellyBellyGiftSet = New System.Windows.Forms.Label
        Me.JBGiftSet = New System.Windows.Forms.TextBox
        Me.lblOtherJellyBellyDish = New System.Windows.Forms.Label
        Me.JBDish = New System.Windows.Forms.TextBox
        Me.lblOtherJellyBelly875Bag = New System.Windows.Forms.Label
        Me.JBBag = New System.Windows.Forms.TextBox
        Me.lblOtherJellyBellyGiftBox = New System.Windows.Forms.Label
        Me.JBGiftBox = New System.Windows.Forms.TextBox
        Me.lblOtherJellyBelly15Cone = New System.Windows.Forms.Label
        Me.JBCone = New System.Windows.Forms.TextBox
        Me.lblOtherJellyBellySours = New System.Windows.Forms.Label
        Me.JBSours = New System.Windows.Forms.TextBox
        Me.lblOtherJellyBelly35FruitBowl = New System.Windows.Forms.Label
        Me.JBFrtBwl = New System.Windows.Forms.TextBox
        Me.lblOtherJellyBelly35Flav = New System.Windows.Forms.Label
        Me.JB20Flavors = New System.Windows.Forms.TextBox
        Me.lblOtherJellyBelly31ParlorMix = New System.Windows.Forms.Label
        Me.JBParlorMix = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rbOtherJellyBellyTxN = New System.Windows.Forms.RadioButton
        Me.rbOtherJellyBellyTxY = New System.Windows.Forms.RadioButton
        Me.gbOtherOther = New System.Windows.Forms.GroupBox
        Me.lblOtherOtherCookie4Pk = New System.Windows.Forms.Label
        Me.othr_Cookie4Pk = New System.Windows.Forms.TextBox
        Me.lblOtherOtherCupCake6Pk = New System.Windows.Forms.Label
        Me.othr_Cupcake6pk = New System.Windows.Forms.TextBox
        Me.lblOtherOtherCupCake1Pk = New System.Windows.Forms.Label
        Me.othr_Cupcake1pk = New System.Windows.Forms.TextBox
        Me.lblOtherOtherCookie1Pk = New System.Windows.Forms.Label
        Me.othr_Cookie1Pk = New System.Windows.Forms.TextBox
        Me.gbOtherOtherTx = New System.Windows.Forms.GroupBox
        Me.rbOtherOtherTxN = New System.Windows.Forms.RadioButton
        Me.rbOtherOtherTxY = New System.Windows.Forms.RadioButton
        Me.lblOtherOtherYog = New System.Windows.Forms.Label
        Me.Othr_Yogurt = New System.Windows.Forms.TextBox
        Me.pbOtherCSC = New System.Windows.Forms.PictureBox
        Me.gbOtherSoup = New System.Windows.Forms.GroupBox
        Me.gbOtherSoupTx = New System.Windows.Forms.GroupBox
        Me.rbOtherSoupTxN = New System.Windows.Forms.RadioButton
        Me.rbOtherSoupTxY = New System.Windows.Forms.RadioButton
        Me.lblOtherSoupCupTopp = New System.Windows.Forms.Label
        Me.SoupTop = New System.Windows.Forms.TextBox
        Me.lblOtherSoupCupGln = New System.Windows.Forms.Label
        Me.SoupGal = New System.Windows.Forms.TextBox
        Me.lblOtherSoupQrt = New System.Windows.Forms.Label
        Me.SoupQrt = New System.Windows.Forms.TextBox
        Me.lblOtherSoupBwl = New System.Windows.Forms.Label
        Me.SoupBwl = New System.Windows.Forms.TextBox
        Me.lblOtherSoupCup = New System.Windows.Forms.Label
        Me.SoupCup = New System.Windows.Forms.TextBox
        Me.gbOtherWaffle = New System.Windows.Forms.GroupBox
        Me.gbOtherWaffleTx = New System.Windows.Forms.GroupBox
        Me.rbOtherWaffleTxN = New System.Windows.Forms.RadioButton
        Me.rbOtherWaffleTxY = New System.Windows.Forms.RadioButton
        Me.lblOtherWaffleKid = New System.Windows.Forms.Label
        Me.KdWaf = New System.Windows.Forms.TextBox
        Me.lblOtherWaffleDip = New System.Windows.Forms.Label
        Me.DpWaf = New System.Windows.Forms.TextBox
        Me.lblOtherWafflePln = New System.Windows.Forms.Label
        Me.PlWaf = New System.Windows.Forms.TextBox
        Me.TabPage_StoreCoupons = New System.Windows.Forms.TabPage
        Me.lblStoreCpns = New System.Windows.Forms.Label
        Me.gbStoreCpnPricing = New System.Windows.Forms.GroupBox
        Me.gbStoreCpnPricingFdTx = New System.Windows.Forms.GroupBox
        Me.rbStoreCpnPricingFdTxN = New System.Windows.Forms.RadioButton
        Me.rbStoreCpnPricingFdTxY = New System.Windows.Forms.RadioButton
        Me.gbStoreCpnPricingBvTx = New System.Windows.Forms.GroupBox
        Me.rbStoreCpnPricingBvTxN = New System.Windows.Forms.RadioButton
        Me.rbStoreCpnPricingBvTxY = New System.Windows.Forms.RadioButton
        Me.Button_CpnClear = New System.Windows.Forms.Button
        Me.TextBox_CPNStatus = New System.Windows.Forms.TextBox
        Me.lblStoreCpnDescript = New System.Windows.Forms.Label
        Me.Button_CpnLookup = New System.Windows.Forms.Button
        Me.Button_CpnUpdate = New System.Windows.Forms.Button
        Me.TextBox_CpnDesc = New System.Windows.Forms.TextBox
        Me.TextBox_CpnNumber = New System.Windows.Forms.TextBox
        Me.lblStoreCpnPrice = New System.Windows.Forms.Label
        Me.lblStoreCpnNumber = New System.Windows.Forms.Label
        Me.TextBox_CpnPrice = New System.Windows.Forms.TextBox
        Me.Button_CpnPrev = New System.Windows.Forms.Button
        Me.Button_CpnNext = New System.Windows.Forms.Button
        Me.TabPage_Cereality = New System.Windows.Forms.TabPage
        Me.gbCerealityLogo = New System.Windows.Forms.GroupBox
        Me.pbCereality = New System.Windows.Forms.PictureBox
        Me.gbCerealityDrinks = New System.Windows.Forms.GroupBox
        Me.gbCerealityDrinksTx = New System.Windows.Forms.GroupBox
        Me.rbCerealityDrinksTxN = New System.Windows.Forms.RadioButton
        Me.rbCerealityDrinksTxY = New System.Windows.Forms.RadioButton
        Me.lblDrnkJuice = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Juice = New System.Windows.Forms.TextBox
        Me.lblDrnkSoyMilk = New System.Windows.Forms.Label
        Me.CerSoyMilk = New System.Windows.Forms.TextBox
        Me.lblDrnkMilk = New System.Windows.Forms.Label
        Me.CerMilk = New System.Windows.Forms.TextBox
        Me.lblDrnkSpclCoff = New System.Windows.Forms.Label
        Me.CerSpecCoffee = New System.Windows.Forms.TextBox
        Me.lblDrnkDblEspresso = New System.Windows.Forms.Label
        Me.CerDblEspresso = New System.Windows.Forms.TextBox
        Me.lblDrnkEspresso = New System.Windows.Forms.Label
        Me.CerEspresso = New System.Windows.Forms.TextBox
        Me.gbCerealityRetail = New System.Windows.Forms.GroupBox
        Me.gbCerealityRetailTx = New System.Windows.Forms.GroupBox
        Me.rbCerealityRetailTxN = New System.Windows.Forms.RadioButton
        Me.rbCerealityRetailTxY = New System.Windows.Forms.RadioButton
        Me.lblRetailMyWayBox = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.MyWayBox = New System.Windows.Forms.TextBox
        Me.lblRetailSloopStraws = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.Sloop = New System.Windows.Forms.TextBox
        Me.lblRetailSpecialtyGoods = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.SpecialtyGoods = New System.Windows.Forms.TextBox
        Me.lblRetailRetailTop = New System.Windows.Forms.Label
        Me.RetailTop = New System.Windows.Forms.TextBox
        Me.lblRetailBeanie = New System.Windows.Forms.Label
        Me.Beanie = New System.Windows.Forms.TextBox
        Me.lblRetailHat = New System.Windows.Forms.Label
        Me.Hat = New System.Windows.Forms.TextBox
        Me.lblRetailTShirt = New System.Windows.Forms.Label
        Me.TShirt = New System.Windows.Forms.TextBox
        Me.lblRetailBananaSlicer = New System.Windows.Forms.Label
        Me.BananaSlicer = New System.Windows.Forms.TextBox
        Me.Label182 = New System.Windows.Forms.Label
        Me.gbCerealityFood = New System.Windows.Forms.GroupBox
        Me.gbCerealityFoodTx = New System.Windows.Forms.GroupBox
        Me.rbCerealityFoodTxN = New System.Windows.Forms.RadioButton
        Me.rbCerealityFoodTxY = New System.Windows.Forms.RadioButton
        Me.lblFoodCookie = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.CerCookie = New System.Windows.Forms.TextBox
        Me.lblFoodMixIn = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.CerealMixIn = New System.Windows.Forms.TextBox
        Me.lblParfaitYourWay = New System.Windows.Forms.Label
        Me.ParfaitYourWay = New System.Windows.Forms.TextBox
        Me.lblParfaitMyWay = New System.Windows.Forms.Label
        Me.ParfaitMyWay = New System.Windows.Forms.TextBox
        Me.lblCldCrlYourWay = New System.Windows.Forms.Label
        Me.ColdCerealYourWay = New System.Windows.Forms.TextBox
        Me.lblCldCrlMyWay = New System.Windows.Forms.Label
        Me.ColdCerealMyWay = New System.Windows.Forms.TextBox
        Me.lblHtCrlYourWay = New System.Windows.Forms.Label
        Me.HotCerealYourWay = New System.Windows.Forms.TextBox
        Me.lblHtCrlMyWay = New System.Windows.Forms.Label
        Me.HotCerealMyWay = New System.Windows.Forms.TextBox
        Me.TabPage_SoupMan = New System.Windows.Forms.TabPage
        Me.gbSoupManFood = New System.Windows.Forms.GroupBox
        Me.gbSoupManFoodTx = New System.Windows.Forms.GroupBox
        Me.rbSoupManFoodTxN = New System.Windows.Forms.RadioButton
        Me.rbSoupManFoodTxY = New System.Windows.Forms.RadioButton
        Me.lblSalads = New System.Windows.Forms.Label
        Me.SMSpDailyGal = New System.Windows.Forms.TextBox
        Me.SMSpSpecialtyGal = New System.Windows.Forms.TextBox
        Me.SMSpChiliGal = New System.Windows.Forms.TextBox
        Me.SMSpSeafoodGal = New System.Windows.Forms.TextBox
        Me.SMSpMeatGal = New System.Windows.Forms.TextBox
        Me.lblGallonSize = New System.Windows.Forms.Label
        Me.SMSpVegeGal = New System.Windows.Forms.TextBox
        Me.SMSpDailyQrt = New System.Windows.Forms.TextBox
        Me.SMSpSpecialtyQrt = New System.Windows.Forms.TextBox
        Me.SMSpChiliQrt = New System.Windows.Forms.TextBox
        Me.SMSpSeafoodQrt = New System.Windows.Forms.TextBox
        Me.SMSpMeatQrt = New System.Windows.Forms.TextBox
        Me.lblQuartSize = New System.Windows.Forms.Label
        Me.SMSpVegeQrt = New System.Windows.Forms.TextBox
        Me.SMSpDailyBwl = New System.Windows.Forms.TextBox
        Me.SMSpSpecialtyBwl = New System.Windows.Forms.TextBox
        Me.SMSpChiliBwl = New System.Windows.Forms.TextBox
        Me.SMSpSeafoodBwl = New System.Windows.Forms.TextBox
        Me.SMSpMeatBwl = New System.Windows.Forms.TextBox
        Me.lblBowlSize = New System.Windows.Forms.Label
        Me.SMSpVegeBwl = New System.Windows.Forms.TextBox
        Me.gbSoupManSodaTx = New System.Windows.Forms.GroupBox
        Me.rbSoupManSodaTxN = New System.Windows.Forms.RadioButton
        Me.rbSoupManSodaTxY = New System.Windows.Forms.RadioButton
        Me.gbSoupManLmnAdeTx = New System.Windows.Forms.GroupBox
        Me.rbSoupManLmnAdeTxN = New System.Windows.Forms.RadioButton
        Me.rbSoupManLmnAdeTxY = New System.Windows.Forms.RadioButton
        Me.gbSoupManHotTTx = New System.Windows.Forms.GroupBox
        Me.rbSoupManHotTTxN = New System.Windows.Forms.RadioButton
        Me.rbSoupManHotTTxY = New System.Windows.Forms.RadioButton
        Me.gbSoupManCldTTx = New System.Windows.Forms.GroupBox
        Me.rbSoupManCldTTxN = New System.Windows.Forms.RadioButton
        Me.rbSoupManCldTTxY = New System.Windows.Forms.RadioButton
        Me.lblSoupManBevSoda = New System.Windows.Forms.Label
        Me.SMBevSoda = New System.Windows.Forms.TextBox
        Me.lblSoupManBevLmnAde = New System.Windows.Forms.Label
        Me.SMBevLmnAde = New System.Windows.Forms.TextBox
        Me.lblSoupManBevHotTea = New System.Windows.Forms.Label
        Me.SMBevHotTea = New System.Windows.Forms.TextBox
        Me.lblSoupManBevCldTea = New System.Windows.Forms.Label
        Me.SMBevCldTea = New System.Windows.Forms.TextBox
        Me.lblSoupManBeverages = New System.Windows.Forms.Label
        Me.lblOtherFruit = New System.Windows.Forms.Label
        Me.SMOtherFruit = New System.Windows.Forms.TextBox
        Me.lblOtherLoafBrd = New System.Windows.Forms.Label
        Me.SMOtherLoafBread = New System.Windows.Forms.TextBox
        Me.lblOther3Choco = New System.Windows.Forms.Label
        Me.SMOther3Choco = New System.Windows.Forms.TextBox
        Me.lblSoupManOther = New System.Windows.Forms.Label
        Me.lblRiceBowlsSpecial = New System.Windows.Forms.Label
        Me.SMRiceBwlSpecialty = New System.Windows.Forms.TextBox
        Me.lblRiceBowlsSeafood = New System.Windows.Forms.Label
        Me.SMRiceBwlSeafood = New System.Windows.Forms.TextBox
        Me.lblRiceBowlsMeat = New System.Windows.Forms.Label
        Me.SMRiceBwlMeat = New System.Windows.Forms.TextBox
        Me.lblRiceBowlsVege = New System.Windows.Forms.Label
        Me.SMRiceBwlVege = New System.Windows.Forms.TextBox
        Me.lblRiceBowls = New System.Windows.Forms.Label
        Me.lblSandwichesDaily = New System.Windows.Forms.Label
        Me.SMSandGrlChk = New System.Windows.Forms.TextBox
        Me.lblSandwichesLTO = New System.Windows.Forms.Label
        Me.SMSandGrlVege = New System.Windows.Forms.TextBox
        Me.lblSandwichesEggSld = New System.Windows.Forms.Label
        Me.SMSand3Cheese = New System.Windows.Forms.TextBox
        Me.lblSandwichesChkPan = New System.Windows.Forms.Label
        Me.SMSandTunaSld = New System.Windows.Forms.TextBox
        Me.lblSandwichesTunaWrp = New System.Windows.Forms.Label
        Me.SMSandFrshMozz = New System.Windows.Forms.TextBox
        Me.lblSandwichesBfChkWrp = New System.Windows.Forms.Label
        Me.SMSandHamSwiss = New System.Windows.Forms.TextBox
        Me.lblSandwichesItlPan = New System.Windows.Forms.Label
        Me.SMSandTurkey = New System.Windows.Forms.TextBox
        Me.lblSandwichesChkWrp = New System.Windows.Forms.Label
        Me.SMSandChkWrap = New System.Windows.Forms.TextBox
        Me.lblSandwichesGrlChk = New System.Windows.Forms.Label
        Me.SMSandDaily = New System.Windows.Forms.TextBox
        Me.lblSandwichesGrlVege = New System.Windows.Forms.Label
        Me.SMSandLTO = New System.Windows.Forms.TextBox
        Me.lblSandwiches3Cheese = New System.Windows.Forms.Label
        Me.SMSandEggSld = New System.Windows.Forms.TextBox
        Me.lblSandwichesTunaSld = New System.Windows.Forms.Label
        Me.SMSandChkPan = New System.Windows.Forms.TextBox
        Me.lblSandwichesFrshMozz = New System.Windows.Forms.Label
        Me.SMSandTunaWrap = New System.Windows.Forms.TextBox
        Me.lblSandwichesHamSwiss = New System.Windows.Forms.Label
        Me.SMSandBfChkWrap = New System.Windows.Forms.TextBox
        Me.lblSandwiches = New System.Windows.Forms.Label
        Me.lblSandwichesTrky = New System.Windows.Forms.Label
        Me.SMSandItlnPan = New System.Windows.Forms.TextBox
        Me.lblSaladsAlsFav = New System.Windows.Forms.Label
        Me.SMSoupTopping = New System.Windows.Forms.TextBox
        Me.SMLgSldCYO = New System.Windows.Forms.TextBox
        Me.SMLgSldAsianChk = New System.Windows.Forms.TextBox
        Me.SMLgSldMeditrn = New System.Windows.Forms.TextBox
        Me.SMLgSldCobb = New System.Windows.Forms.TextBox
        Me.SMLgSldChkCaesar = New System.Windows.Forms.TextBox
        Me.SMLgSldCaesar = New System.Windows.Forms.TextBox
        Me.SMLgSldSide = New System.Windows.Forms.TextBox
        Me.lblLargeSizeSalad = New System.Windows.Forms.Label
        Me.SMLgSldFavorite = New System.Windows.Forms.TextBox
        Me.lblSaladsCYO = New System.Windows.Forms.Label
        Me.SMMdSldCYO = New System.Windows.Forms.TextBox
        Me.lblSaladsAsianChk = New System.Windows.Forms.Label
        Me.SMMdSldAsianChk = New System.Windows.Forms.TextBox
        Me.lblSoupMeditrn = New System.Windows.Forms.Label
        Me.SMMdSldMeditrn = New System.Windows.Forms.TextBox
        Me.lblCobb = New System.Windows.Forms.Label
        Me.SMMdSldCobb = New System.Windows.Forms.TextBox
        Me.lblSaladsChkCaesar = New System.Windows.Forms.Label
        Me.SMMdSldChkCaesar = New System.Windows.Forms.TextBox
        Me.lblSaladsCaesar = New System.Windows.Forms.Label
        Me.SMMdSldCaesar = New System.Windows.Forms.TextBox
        Me.lblSaladsSideSalad = New System.Windows.Forms.Label
        Me.SMMdSldSide = New System.Windows.Forms.TextBox
        Me.lblMediumSizeSalad = New System.Windows.Forms.Label
        Me.lblSaladsFavorite = New System.Windows.Forms.Label
        Me.SMMdSldFavorite = New System.Windows.Forms.TextBox
        Me.lblCmboSmoothie = New System.Windows.Forms.Label
        Me.SMComboSmoothie = New System.Windows.Forms.TextBox
        Me.lblCmboShake = New System.Windows.Forms.Label
        Me.SMComboShake = New System.Windows.Forms.TextBox
        Me.lblCmboSalad = New System.Windows.Forms.Label
        Me.SMComboSalad = New System.Windows.Forms.TextBox
        Me.lblCmboWrap = New System.Windows.Forms.Label
        Me.SMComboWrap = New System.Windows.Forms.TextBox
        Me.lblCmboPanini = New System.Windows.Forms.Label
        Me.SMComboPanini = New System.Windows.Forms.TextBox
        Me.lblComboItems = New System.Windows.Forms.Label
        Me.lblCmboSandwich = New System.Windows.Forms.Label
        Me.SMComboSandwich = New System.Windows.Forms.TextBox
        Me.lblSoupTopping = New System.Windows.Forms.Label
        Me.lblSoupToppingTop = New System.Windows.Forms.Label
        Me.SMSaladAlsFav = New System.Windows.Forms.TextBox
        Me.lblSoupDaily = New System.Windows.Forms.Label
        Me.SMSpDailyCup = New System.Windows.Forms.TextBox
        Me.lblSoupSpecialty = New System.Windows.Forms.Label
        Me.SMSpSpecialtyCup = New System.Windows.Forms.TextBox
        Me.lblSoupChili = New System.Windows.Forms.Label
        Me.SMSpChiliCup = New System.Windows.Forms.TextBox
        Me.lblSoupSeafood = New System.Windows.Forms.Label
        Me.SMSpSeafoodCup = New System.Windows.Forms.TextBox
        Me.lblSoupMeat = New System.Windows.Forms.Label
        Me.SMSpMeatCup = New System.Windows.Forms.TextBox
        Me.lblCupSize = New System.Windows.Forms.Label
        Me.lblSoupVege = New System.Windows.Forms.Label
        Me.SMSpVegeCup = New System.Windows.Forms.TextBox
        Me.TabPage_Blimpie = New System.Windows.Forms.TabPage
        Me.gbBlimpiePix = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.gbBlimpieBevs = New System.Windows.Forms.GroupBox
        Me.lblBlimpieBevsLarge = New System.Windows.Forms.Label
        Me.lblBlimpieBevsRegular = New System.Windows.Forms.Label
        Me.BLBevSodaLrg = New System.Windows.Forms.TextBox
        Me.gbBlimpieBevsWaterTx = New System.Windows.Forms.GroupBox
        Me.rbBlimpieBevsWaterTxN = New System.Windows.Forms.RadioButton
        Me.rbBlimpieBevsWaterTxY = New System.Windows.Forms.RadioButton
        Me.gbBlimpieBevsSodaTx = New System.Windows.Forms.GroupBox
        Me.rbBlimpieBevsSodaTxN = New System.Windows.Forms.RadioButton
        Me.rbBlimpieBevsSodaTxY = New System.Windows.Forms.RadioButton
        Me.lblBlimpieBevsWater = New System.Windows.Forms.Label
        Me.BLBevWater = New System.Windows.Forms.TextBox
        Me.lblBlimpieBevsSoda = New System.Windows.Forms.Label
        Me.BLBevSodaReg = New System.Windows.Forms.TextBox
        Me.gbBlimpieFrshFavs = New System.Windows.Forms.GroupBox
        Me.gbBlimpieFrshFavsTx = New System.Windows.Forms.GroupBox
        Me.rbBlimpieFrshFavsTxN = New System.Windows.Forms.RadioButton
        Me.rbBlimpieFrshFavsTxY = New System.Windows.Forms.RadioButton
        Me.BLFrsFavChiliBwl = New System.Windows.Forms.TextBox
        Me.lblBlimpieFrshFavsChili = New System.Windows.Forms.Label
        Me.BLFrsFavChiliCup = New System.Windows.Forms.TextBox
        Me.lblBlimpieFrshFavsBowl = New System.Windows.Forms.Label
        Me.lblBlimpieFrshFavsCup = New System.Windows.Forms.Label
        Me.BLFrsFavSoupBwl = New System.Windows.Forms.TextBox
        Me.lblBlimpieFrshFavsSoup = New System.Windows.Forms.Label
        Me.BLFrsFavSoupCup = New System.Windows.Forms.TextBox
        Me.lblBlimpieFrshFavsCaesar = New System.Windows.Forms.Label
        Me.BLFrsFavCaesarSld = New System.Windows.Forms.TextBox
        Me.lblBlimpieFrshFavsSoupSalad = New System.Windows.Forms.Label
        Me.BLFrsFavSoupAndSalad = New System.Windows.Forms.TextBox
        Me.lblBlimpieFrshFavsGarden = New System.Windows.Forms.Label
        Me.BLFrsFavGardenSld = New System.Windows.Forms.TextBox
        Me.lblBlimpieFrshFavsClub = New System.Windows.Forms.Label
        Me.BLFrsFavClubSld = New System.Windows.Forms.TextBox
        Me.lblBlimpieFrshFavsAntipasto = New System.Windows.Forms.Label
        Me.BLFrsFavAntipastoSld = New System.Windows.Forms.TextBox
        Me.gbBlimpieOther = New System.Windows.Forms.GroupBox
        Me.lblBlimpieOtherComboIt = New System.Windows.Forms.Label
        Me.BLOtherComboIt = New System.Windows.Forms.TextBox
        Me.gbBlimpieOtherTx = New System.Windows.Forms.GroupBox
        Me.rbBlimpieOtherTxN = New System.Windows.Forms.RadioButton
        Me.rbBlimpieOtherTxY = New System.Windows.Forms.RadioButton
        Me.lblBlimpieOtherKidMeal = New System.Windows.Forms.Label
        Me.Label226 = New System.Windows.Forms.Label
        Me.BLOtherKidMeal = New System.Windows.Forms.TextBox
        Me.lblBlimpieOtherChips = New System.Windows.Forms.Label
        Me.Label229 = New System.Windows.Forms.Label
        Me.BLOtherChips = New System.Windows.Forms.TextBox
        Me.lblBlimpieOtherBrownie = New System.Windows.Forms.Label
        Me.Label231 = New System.Windows.Forms.Label
        Me.BLOtherBrownie = New System.Windows.Forms.TextBox
        Me.lblBlimpieOtherCookie = New System.Windows.Forms.Label
        Me.BLOtherCookie = New System.Windows.Forms.TextBox
        Me.lblBlimpieOtherMacPotSld = New System.Windows.Forms.Label
        Me.BLOtherMacPotSld = New System.Windows.Forms.TextBox
        Me.lblBlimpieOtherSideSalad = New System.Windows.Forms.Label
        Me.BLOtherSideSld = New System.Windows.Forms.TextBox
        Me.lblBlimpieOtherXCheese = New System.Windows.Forms.Label
        Me.BLOtherXCheese = New System.Windows.Forms.TextBox
        Me.lblBlimpieOtherXMeat = New System.Windows.Forms.Label
        Me.BLOtherXMeat = New System.Windows.Forms.TextBox
        Me.Label237 = New System.Windows.Forms.Label
        Me.gbBlimpieSubs = New System.Windows.Forms.GroupBox
        Me.gbBlimpieSubsTx = New System.Windows.Forms.GroupBox
        Me.rbBlimpieSubsTxN = New System.Windows.Forms.RadioButton
        Me.rbBlimpieSubsTxY = New System.Windows.Forms.RadioButton
        Me.BLFavSubWrap = New System.Windows.Forms.TextBox
        Me.BLFavSub12inCiab = New System.Windows.Forms.TextBox
        Me.BLFavSub12inBread = New System.Windows.Forms.TextBox
        Me.BLFavSub6inCiab = New System.Windows.Forms.TextBox
        Me.lblSubsFavSub = New System.Windows.Forms.Label
        Me.BLFavSub6inBread = New System.Windows.Forms.TextBox
        Me.lblSubWrap = New System.Windows.Forms.Label
        Me.lbl12inCiabata = New System.Windows.Forms.Label
        Me.lbl12inBread = New System.Windows.Forms.Label
        Me.lbl6inCiabata = New System.Windows.Forms.Label
        Me.lbl6inBread = New System.Windows.Forms.Label
        Me.BLPaniniWrap = New System.Windows.Forms.TextBox
        Me.BLHotSubWrap = New System.Windows.Forms.TextBox
        Me.BLSprStkSubWrap = New System.Windows.Forms.TextBox
        Me.BLDeliSubWrap = New System.Windows.Forms.TextBox
        Me.BLPanini12inCiab = New System.Windows.Forms.TextBox
        Me.BLHotSub12inCiab = New System.Windows.Forms.TextBox
        Me.BLSprStkSub12inCiab = New System.Windows.Forms.TextBox
        Me.BLDeliSub12inCiab = New System.Windows.Forms.TextBox
        Me.BLPanini12inBread = New System.Windows.Forms.TextBox
        Me.BLHotSub12inBread = New System.Windows.Forms.TextBox
        Me.BLSprStkSub12inBread = New System.Windows.Forms.TextBox
        Me.BLDeliSub12inBread = New System.Windows.Forms.TextBox
        Me.BLPanini6inCiab = New System.Windows.Forms.TextBox
        Me.BLHotSub6inCiab = New System.Windows.Forms.TextBox
        Me.BLSprStkSub6inCiab = New System.Windows.Forms.TextBox
        Me.BLDeliSub6inCiab = New System.Windows.Forms.TextBox
        Me.lblSubsPanini = New System.Windows.Forms.Label
        Me.BLPanini6inBread = New System.Windows.Forms.TextBox
        Me.lblSubsHotSub = New System.Windows.Forms.Label
        Me.BLHotSub6inBread = New System.Windows.Forms.TextBox
        Me.lblSubsSprStack = New System.Windows.Forms.Label
        Me.BLSprStkSub6inBread = New System.Windows.Forms.TextBox
        Me.lblSubsDeliSub = New System.Windows.Forms.Label
        Me.BLDeliSub6inBread = New System.Windows.Forms.TextBox
        Me.TabPage_RckyMntn = New System.Windows.Forms.TabPage
        Me.GroupBox97 = New System.Windows.Forms.GroupBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.GroupBox98 = New System.Windows.Forms.GroupBox
        Me.gbBlimpieMisc1Tx = New System.Windows.Forms.GroupBox
        Me.rbBlimpieMisc1TxN = New System.Windows.Forms.RadioButton
        Me.rbBlimpieMisc1TxY = New System.Windows.Forms.RadioButton
        Me.GroupBox101 = New System.Windows.Forms.GroupBox
        Me.lblCateringPotSalad = New System.Windows.Forms.Label
        Me.BLCatrPotSalad = New System.Windows.Forms.TextBox
        Me.lblCateringGrmtDsrt = New System.Windows.Forms.Label
        Me.BLCatrGrmtDsrt = New System.Windows.Forms.TextBox
        Me.lblCateringCookieTray = New System.Windows.Forms.Label
        Me.BLCatrCookieTray = New System.Windows.Forms.TextBox
        Me.lblCateringMacSalad = New System.Windows.Forms.Label
        Me.BLCatrMacSalad = New System.Windows.Forms.TextBox
        Me.lblCateringCondTray = New System.Windows.Forms.Label
        Me.BLCatrCondTray = New System.Windows.Forms.TextBox
        Me.lblCateringFrshSalad = New System.Windows.Forms.Label
        Me.BLCatrFrshSalad = New System.Windows.Forms.TextBox
        Me.lblCateringFrtTray = New System.Windows.Forms.Label
        Me.BLCatrFrtTray = New System.Windows.Forms.TextBox
        Me.lblCateringVeggTray = New System.Windows.Forms.Label
        Me.BLCatrVeggTray = New System.Windows.Forms.TextBox
        Me.lblCateringChesTray = New System.Windows.Forms.Label
        Me.BLCatrChesTray = New System.Windows.Forms.TextBox
        Me.gbBlimpieCaterTx = New System.Windows.Forms.GroupBox
        Me.rbBlimpieCaterTxN = New System.Windows.Forms.RadioButton
        Me.rbBlimpieCaterTxY = New System.Windows.Forms.RadioButton
        Me.lblCatering6ftBlst = New System.Windows.Forms.Label
        Me.BLCatr6ftBlst = New System.Windows.Forms.TextBox
        Me.lblCateringMtChTray = New System.Windows.Forms.Label
        Me.BLCatrMtCsTray = New System.Windows.Forms.TextBox
        Me.lblCateringWrapTray = New System.Windows.Forms.Label
        Me.BLCatrWrapTray = New System.Windows.Forms.TextBox
        Me.lblCateringSldrTray = New System.Windows.Forms.Label
        Me.BLCatrSldrTray = New System.Windows.Forms.TextBox
        Me.lblCatering3ftBlst = New System.Windows.Forms.Label
        Me.BLCatr3ftBlst = New System.Windows.Forms.TextBox
        Me.GroupBox112 = New System.Windows.Forms.GroupBox
        Me.gbBlimpieMisc2Tx = New System.Windows.Forms.GroupBox
        Me.rbBlimpieMisc2TxN = New System.Windows.Forms.RadioButton
        Me.rbBlimpieMisc2TxY = New System.Windows.Forms.RadioButton
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.GroupBox99 = New System.Windows.Forms.GroupBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.gbRckMtnMisc = New System.Windows.Forms.GroupBox
        Me.lblMiscLrgDogBone12 = New System.Windows.Forms.Label
        Me.RMMiscLrgDogBone12 = New System.Windows.Forms.TextBox
        Me.lblMiscLrgDogBone = New System.Windows.Forms.Label
        Me.RMMiscLrgDogBone = New System.Windows.Forms.TextBox
        Me.lblMiscSmlDogBone = New System.Windows.Forms.Label
        Me.RMMiscSmlDogBone = New System.Windows.Forms.TextBox
        Me.GroupBox105 = New System.Windows.Forms.GroupBox
        Me.rbRckMtnMiscTxN = New System.Windows.Forms.RadioButton
        Me.rbRckMtnMiscTxY = New System.Windows.Forms.RadioButton
        Me.lblMiscDippOrngPeel = New System.Windows.Forms.Label
        Me.Label490 = New System.Windows.Forms.Label
        Me.RMMiscDippOrngPeel = New System.Windows.Forms.TextBox
        Me.lblMiscDippOreo = New System.Windows.Forms.Label
        Me.RMMiscDippOreo = New System.Windows.Forms.TextBox
        Me.lblMiscDippGrhmCkr = New System.Windows.Forms.Label
        Me.RMMiscDippGrhmCkr = New System.Windows.Forms.TextBox
        Me.lblMiscDippPrtz = New System.Windows.Forms.Label
        Me.RMMiscDippPrtz = New System.Windows.Forms.TextBox
        Me.lblMiscCndyBar = New System.Windows.Forms.Label
        Me.RMMiscCndyBar = New System.Windows.Forms.TextBox
        Me.lblMiscTrflBx = New System.Windows.Forms.Label
        Me.RMMiscTrflBx = New System.Windows.Forms.TextBox
        Me.gbRckMtnRetail = New System.Windows.Forms.GroupBox
        Me.lblRetailWhtRbbn = New System.Windows.Forms.Label
        Me.RMRetailWhtRbbn = New System.Windows.Forms.TextBox
        Me.lblRetailMplPcnLgs = New System.Windows.Forms.Label
        Me.RMRetailMplPcnLgs = New System.Windows.Forms.TextBox
        Me.lblRetailHrdCndy = New System.Windows.Forms.Label
        Me.RMRetailHrdCndy = New System.Windows.Forms.TextBox
        Me.lblRetailLqrcRed = New System.Windows.Forms.Label
        Me.RMRetailLqrcRed = New System.Windows.Forms.TextBox
        Me.lblRetailLqrcBlk = New System.Windows.Forms.Label
        Me.RMRetailLqrcBlk = New System.Windows.Forms.TextBox
        Me.lblRetailPntBrtl = New System.Windows.Forms.Label
        Me.RMRetailPntBrtl = New System.Windows.Forms.TextBox
        Me.lblRetailWhtHystk = New System.Windows.Forms.Label
        Me.RMRetailWhtHystk = New System.Windows.Forms.TextBox
        Me.lblRetailEsprBns = New System.Windows.Forms.Label
        Me.RMRetailEsprBns = New System.Windows.Forms.TextBox
        Me.lblRetailRckyPop = New System.Windows.Forms.Label
        Me.RMRetailRckyPop = New System.Windows.Forms.TextBox
        Me.lblRetailPcnBears = New System.Windows.Forms.Label
        Me.RMRetailPcnBears = New System.Windows.Forms.TextBox
        Me.lblRetailNonPrls = New System.Windows.Forms.Label
        Me.RMRetailNonPrls = New System.Windows.Forms.TextBox
        Me.lblRetailMtnMltBalls = New System.Windows.Forms.Label
        Me.RMRetailMtnMltBalls = New System.Windows.Forms.TextBox
        Me.lblRetailGummBears = New System.Windows.Forms.Label
        Me.RMRetailGummBears = New System.Windows.Forms.TextBox
        Me.lblRetailEngToff = New System.Windows.Forms.Label
        Me.RMRetailEngToff = New System.Windows.Forms.TextBox
        Me.lblRetailCrmls = New System.Windows.Forms.Label
        Me.RMRetailCrmls = New System.Windows.Forms.TextBox
        Me.lblRetailMiniTrflBox = New System.Windows.Forms.Label
        Me.RMRetailMiniTrflBox = New System.Windows.Forms.TextBox
        Me.lblRetailCndyBrAsrt = New System.Windows.Forms.Label
        Me.RMRetailCndyBrAsrt = New System.Windows.Forms.TextBox
        Me.lblRetailNSAGftBx = New System.Windows.Forms.Label
        Me.RMRetailNSAGftAsrt = New System.Windows.Forms.TextBox
        Me.lblRetailChryCrdAsrt = New System.Windows.Forms.Label
        Me.RMRetailChryCrdAsrt = New System.Windows.Forms.TextBox
        Me.lblRetailCrmlBxAsrt = New System.Windows.Forms.Label
        Me.RMRetailCrmlBxAsrt = New System.Windows.Forms.TextBox
        Me.lblRetailRMMintBox = New System.Windows.Forms.Label
        Me.RMRetailRMMintBox = New System.Windows.Forms.TextBox
        Me.lblRetailEngToffBox = New System.Windows.Forms.Label
        Me.RMRetailEngToffBox = New System.Windows.Forms.TextBox
        Me.gbRckMtnRetailTx = New System.Windows.Forms.GroupBox
        Me.rbRckMtnRetailTxN = New System.Windows.Forms.RadioButton
        Me.rbRckMtnRetailTxY = New System.Windows.Forms.RadioButton
        Me.lblRetailTrflBox = New System.Windows.Forms.Label
        Me.Label519 = New System.Windows.Forms.Label
        Me.RMRetailTrflBox = New System.Windows.Forms.TextBox
        Me.lblRetail4PcAsrt = New System.Windows.Forms.Label
        Me.Label521 = New System.Windows.Forms.Label
        Me.RMRetail4PcAsrt = New System.Windows.Forms.TextBox
        Me.lblRetailSftCntrGft = New System.Windows.Forms.Label
        Me.Label523 = New System.Windows.Forms.Label
        Me.RMRetailSftCntrGft = New System.Windows.Forms.TextBox
        Me.lblRetailLgNutCrml = New System.Windows.Forms.Label
        Me.RMRetailLgNutCrml = New System.Windows.Forms.TextBox
        Me.lblRetailLgGftAsrt = New System.Windows.Forms.Label
        Me.RMRetailLgGftAsrt = New System.Windows.Forms.TextBox
        Me.lblRetailGftAsrtDrk = New System.Windows.Forms.Label
        Me.RMRetailGftAsrtDrk = New System.Windows.Forms.TextBox
        Me.lblRetailGftAsrt = New System.Windows.Forms.Label
        Me.RMRetailGftAsrt = New System.Windows.Forms.TextBox
        Me.lblRetailSmGftAsrt = New System.Windows.Forms.Label
        Me.RMRetailSmGftAsrt = New System.Windows.Forms.TextBox
        Me.Label529 = New System.Windows.Forms.Label
        Me.gbRckMtnApples = New System.Windows.Forms.GroupBox
        Me.gbRckMtnAppleTx = New System.Windows.Forms.GroupBox
        Me.rbRckMtnAppleTxN = New System.Windows.Forms.RadioButton
        Me.rbRckMtnAppleTxY = New System.Windows.Forms.RadioButton
        Me.Label530 = New System.Windows.Forms.Label
        Me.Label531 = New System.Windows.Forms.Label
        Me.lblAppleSpclAppl = New System.Windows.Forms.Label
        Me.RMAppleSpclAppl = New System.Windows.Forms.TextBox
        Me.lblApple2TpAppl = New System.Windows.Forms.Label
        Me.RMApple2TpAppl = New System.Windows.Forms.TextBox
        Me.lblApple1TpAppl = New System.Windows.Forms.Label
        Me.RMApple1TpAppl = New System.Windows.Forms.TextBox
        Me.lblApplePlnAppl = New System.Windows.Forms.Label
        Me.RMApplePlnAppl = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Button_Exit = New System.Windows.Forms.Button
        Me.Label167 = New System.Windows.Forms.Label
        Me.btExit = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox

        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
        Me.InitializeComponentPart15()
        Me.InitializeComponentPart16()
        Me.InitializeComponentPart17()
        Me.InitializeComponentPart18()
        Me.InitializeComponentPart19()
        Me.InitializeComponentPart20()
        Me.InitializeComponentPart21()
    End Sub

    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox

End Class
