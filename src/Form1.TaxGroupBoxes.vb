' Declares the form's tax option controls, each one a group box named after a menu category. Every
' group except the last is followed by an N and a Y radio button. The fields are only declared
' here and hold Nothing until controls are assigned to them, so any code that touches one before
' then throws NullReferenceException. Option Strict On applies to this file alone, so code added
' here cannot use the late binding that Form1.ConnectionLogStatusBar.vb relies on with Option
' Strict Off.
Option Strict On
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' WithEvents lets methods bind to these controls through Handles clauses. Assigning a new
    ''' control to one of these fields moves those handlers onto the new instance and detaches them
    ''' from the old one. Friend keeps the fields reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents gbCldBevSodaTx As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each field starts as Nothing, and its events fire only once a control instance has been
    ''' assigned to it.
    ''' </summary>
    Friend WithEvents rbCldBevSodaTxN As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Checking one RadioButton clears the others in the same parent container. An N and Y pair
    ''' therefore excludes each other only when both buttons are placed in the same group box.
    ''' </summary>
    Friend WithEvents rbCldBevSodaTxY As System.Windows.Forms.RadioButton
    Friend WithEvents gbCldBevNCarbTx As System.Windows.Forms.GroupBox
    Friend WithEvents rbCldBevNCarbTxN As System.Windows.Forms.RadioButton
    Friend WithEvents rbCldBevNCarbTxY As System.Windows.Forms.RadioButton
    Friend WithEvents gbCldBevWtrBtl As System.Windows.Forms.GroupBox
    Friend WithEvents rbCldBevWtrBtlN As System.Windows.Forms.RadioButton
    Friend WithEvents rbCldBevWtrBtlY As System.Windows.Forms.RadioButton
    Friend WithEvents gbCerealityDrinksTx As System.Windows.Forms.GroupBox
    Friend WithEvents rbCerealityDrinksTxN As System.Windows.Forms.RadioButton
    Friend WithEvents rbCerealityDrinksTxY As System.Windows.Forms.RadioButton
    Friend WithEvents gbCerealityRetailTx As System.Windows.Forms.GroupBox
    Friend WithEvents rbCerealityRetailTxN As System.Windows.Forms.RadioButton
    Friend WithEvents rbCerealityRetailTxY As System.Windows.Forms.RadioButton
    Friend WithEvents gbCerealityFoodTx As System.Windows.Forms.GroupBox
    Friend WithEvents rbCerealityFoodTxN As System.Windows.Forms.RadioButton
    Friend WithEvents rbCerealityFoodTxY As System.Windows.Forms.RadioButton
    Friend WithEvents gbBlimpieFrshFavsTx As System.Windows.Forms.GroupBox
    Friend WithEvents rbBlimpieFrshFavsTxN As System.Windows.Forms.RadioButton
    Friend WithEvents rbBlimpieFrshFavsTxY As System.Windows.Forms.RadioButton
    Friend WithEvents gbSunTx As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Visual Basic names are not case-sensitive, so rbSUNTxN and rbSunTxN refer to the same field.
    ''' </summary>
    Friend WithEvents rbSUNTxN As System.Windows.Forms.RadioButton
    Friend WithEvents rbSUNTxY As System.Windows.Forms.RadioButton
    Friend WithEvents gbShSmTx As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These buttons drop the Sm of gbShSmTx, so a search on the group's name will not find them.
    ''' </summary>
    Friend WithEvents rbSHTxN As System.Windows.Forms.RadioButton
    Friend WithEvents rbSHTxY As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The fields of a partial class share one scope across all Form1 files. A second declaration
    ''' of any of these names, in any letter case, in another part of Form1 fails to compile.
    ''' </summary>
    Friend WithEvents gbICTx As System.Windows.Forms.GroupBox
    Friend WithEvents rbICTxN As System.Windows.Forms.RadioButton
    Friend WithEvents rbICTxY As System.Windows.Forms.RadioButton
    Friend WithEvents gbPieTx As System.Windows.Forms.GroupBox
    Friend WithEvents rbPieTxN As System.Windows.Forms.RadioButton
    Friend WithEvents rbPieTxY As System.Windows.Forms.RadioButton
    Friend WithEvents gbCakeAddTx As System.Windows.Forms.GroupBox
    Friend WithEvents rbCakeAddTxN As System.Windows.Forms.RadioButton
    Friend WithEvents rbCakeAddTxY As System.Windows.Forms.RadioButton
    Friend WithEvents gbCakesTx As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These buttons drop the s of gbCakesTx, so a search on the group's name will not find them.
    ''' </summary>
    Friend WithEvents rbCakeTxN As System.Windows.Forms.RadioButton
    Friend WithEvents rbCakeTxY As System.Windows.Forms.RadioButton
    Friend WithEvents gbHtBvTx As System.Windows.Forms.GroupBox
    Friend WithEvents rbHtBvTxN As System.Windows.Forms.RadioButton
    Friend WithEvents rbHtBvTxY As System.Windows.Forms.RadioButton
    Friend WithEvents gbToGoICTx As System.Windows.Forms.GroupBox
    Friend WithEvents rbToGoICTxN As System.Windows.Forms.RadioButton
    Friend WithEvents rbToGoICTxY As System.Windows.Forms.RadioButton
    Friend WithEvents gbCaterCakeTx As System.Windows.Forms.GroupBox
    Friend WithEvents rbCaterCakeTxN As System.Windows.Forms.RadioButton
    Friend WithEvents rbCaterCakeTxY As System.Windows.Forms.RadioButton
    Friend WithEvents gbCaterICTx As System.Windows.Forms.GroupBox
    Friend WithEvents rbCaterICTxN As System.Windows.Forms.RadioButton
    Friend WithEvents rbCaterICTxY As System.Windows.Forms.RadioButton
    Friend WithEvents gbOtherOtherTx As System.Windows.Forms.GroupBox
    Friend WithEvents rbOtherOtherTxN As System.Windows.Forms.RadioButton
    Friend WithEvents rbOtherOtherTxY As System.Windows.Forms.RadioButton
    Friend WithEvents gbOtherSoupTx As System.Windows.Forms.GroupBox
    Friend WithEvents rbOtherSoupTxN As System.Windows.Forms.RadioButton
    Friend WithEvents rbOtherSoupTxY As System.Windows.Forms.RadioButton
    Friend WithEvents gbOtherWaffleTx As System.Windows.Forms.GroupBox
    Friend WithEvents rbOtherWaffleTxN As System.Windows.Forms.RadioButton
    Friend WithEvents rbOtherWaffleTxY As System.Windows.Forms.RadioButton
    Friend WithEvents gbSoupManFoodTx As System.Windows.Forms.GroupBox
    Friend WithEvents rbSoupManFoodTxN As System.Windows.Forms.RadioButton
    Friend WithEvents rbSoupManFoodTxY As System.Windows.Forms.RadioButton
    Friend WithEvents gbBlimpieOtherTx As System.Windows.Forms.GroupBox
    Friend WithEvents rbBlimpieOtherTxN As System.Windows.Forms.RadioButton
    Friend WithEvents rbBlimpieOtherTxY As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Here the group and its buttons share the same stem. A search on gbBlimpieSubsTx's stem finds
    ''' rbBlimpieSubsTxN and rbBlimpieSubsTxY, unlike the gbCakesTx and gbShSmTx pairs.
    ''' </summary>
    Friend WithEvents gbBlimpieSubsTx As System.Windows.Forms.GroupBox
    Friend WithEvents rbBlimpieSubsTxN As System.Windows.Forms.RadioButton
    Friend WithEvents rbBlimpieSubsTxY As System.Windows.Forms.RadioButton
    Friend WithEvents gbCSAtHomeTx As System.Windows.Forms.GroupBox
    Friend WithEvents rbCSAtHomeTxN As System.Windows.Forms.RadioButton
#End Region

#Region " Methods - with STL - Methods"
#End Region

End Class
