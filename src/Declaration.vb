''' <summary>
''' Colours and images shared by the forms. Selected and unselected values differ, because the
''' condition dialogs keep a button's state only in its colour.
''' </summary>
Module Declaration
    ' etichette dei condizionamenti (formCondizionamenti)
    Public FONTPULSANTE As Color = Color.Gray
    Public FONTPULSANTESEL As Color = Color.DarkRed
    ' pulsanti dei valori ammessi nelle finestre dei condizionamenti
    Public SFONDOPULSANTE As Color = Color.WhiteSmoke
    Public SFONDOPULSANTESEL As Color = Color.RoyalBlue
    Public TESTOPULSANTE As Color = Color.Black
    Public TESTOPULSANTESEL As Color = Color.White
    ' numeri e euronumeri di formSistemaClassico
    Public TESTONUMERICLASSICO As Color = Color.Black
    Public SFONDONUMERICLASSICO As Color = Color.Transparent
    Public TESTOEURONUMERICLASSICO As Color = Color.Black
    Public SFONDOEURONUMERICLASSICO As Color = Color.Transparent
    ' immagini
    Public SFONDOBOTTONECOND As Image = My.Resources.formCondizioni_grigio_180x25
    Public SFONDOBOTTONECONDOVER As Image = My.Resources.formCondizioni_blue_180x25
    Public IMMAGINESPOGLIO As Image = My.Resources.formCondizioni_blue_180x25
    Public IMMAGINESPOGLIODIS As Image = My.Resources.formCondizioni_grigio_180x25
    Public IMMAGINESPOGLIOOK As Image = My.Resources.formCondizioni_verde_180x25
    Public IMMAGINESPOGLIOKO As Image = My.Resources.formCondizioni_rosso_180x25
    Public IMMAGINELABELNUMERI As Image = My.Resources.numeri
    Public IMMAGINELABELEURONUMERI As Image = My.Resources.euronumeri
End Module
