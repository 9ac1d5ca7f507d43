''' <summary>
''' Holds the program's user-facing text as public module fields, so any code can read the current
''' wording directly. Francais and English each assign the same set of those fields with one
''' language's text. To switch language, a caller runs one of the two subs and then rereads the
''' fields. Anything built from these strings before the switch keeps the old wording. The two subs
''' assign the fields in the same order, which keeps the translations easy to compare line by line.
''' </summary>
Module language

    ''' <summary>
    ''' These fields hold Nothing until Francais or English has run once. In Visual Basic,
    ''' concatenating Nothing with &amp; gives an empty string, so an early read shows blank text
    ''' rather than raising an error.
    ''' </summary>
    Public Difficulty As String
    Public Difficulty_easy As String
    Public Difficulty_medium As String
    Public Difficulty_hard As String

    Public Print_show As String
    Public Print_solution As String
    Public Print_grid As String
    Public Print_grid_solution As String

    Public Show_try As String
    Public The_language As String

    Public About_text As String
    Public About_title As String

    Public Button_option_show As String
    Public Button_option_hide As String

    Public Help_Sudoku As String 'Information about sudoku rules
    Public Help_title As String 'Title of help windows
    Public Help_rules As String 'Title of sudoku rules
    Public Help_software As String 'Title of use of software
    Public Help_validation As String 'Validation and correct answers
    Public Help_description_validation As String
    Public Help_description_software As String
    Public Help_sub_title As String
    Public Button_hide_solution As String
    Public Your_time As String
    Public You_win As String
    Public Menu_File As String
    Public Menu_language As String
    Public Menu_Francais As String
    Public Menu_English As String
    Public Menu_help As String
    Public Menu_solution As String
    Public Menu_solution_only As String
    Public Menu_Grid As String
    Public Menu_Grid_solution As String
    Public Menu_print As String
    Public Menu_New As String
    Public Show_menu_print As String
    Public Show_print As String
    Public Show_print_setup As String
    Public Show_Options As String
    Public Show_Exit As String
    Public Show_Print_solution As String
    Public Show_Print_grid_solution As String
    Public Show_Print_grid As String
    Public Combo_null As String
    Public Donation As String
    Public Donation_link As String
    Public License As String
    Public Software_link As String
    Public Created_by As String

    ''' <summary>
    ''' Fills the shared fields with French text. Calling it again, or after English, simply
    ''' overwrites the earlier values, so calls can come in any order.
    ''' </summary>
    Public Sub Francais()
        ' The trailing colon and space let a value be concatenated straight after this label and
        ' still read correctly; Show_try and Your_time end the same way.
        Difficulty = "Difficulté: "
        Difficulty_easy = "Facile"
        Difficulty_medium = "Moyenne"
        Difficulty_hard = "Difficile"

        Print_show = "Imprimer / afficher le Sudoku"

        Print_solution = "Solution"
        Print_grid = "Grille pour jouer"
        Print_grid_solution = "Grille et solution"

        Show_try = "Nombres d'essais: "

        Menu_language = "Language"

        ' Created_by must be assigned before About_text, because About_text copies its current
        ' value when the string is built. If these two lines were swapped, the about text would
        ' carry the previous language's wording, or an empty string on the very first call.
        Created_by = "Créé par Welmevel-games"

        About_text = "Ce logiciel de Sudoku est " & Created_by & vbNewLine & vbNewLine & _
        "J'aimerai remercier quelques personnes qui m'ont aidés dans la traduction et les tests de qualités." & vbNewLine & vbNewLine & _
        "Merci à ..." & vbNewLine & "Alpha, Bravo7, delta2, echo, foxtrot et les autres testeurs."
        ' The trailing space keeps a name appended after this title separated from it.
        About_title = "À propos de "

        ' The help text is joined from several literals with & and line continuations. Each piece
        ' must supply its own spacing, since & inserts nothing between the parts.
        Help_Sudoku = "Le sudoku est un jeu, un puzzle en forme de grille 9 X 9 " & _
        "Le but du jeu est de remplir cette grille avec des chiffres allant de 1 à 9 en respectant certaines contraintes,  " & _
        "chaque ligne, colonne et région ne doit contenir qu'une seule fois tous les chiffres de 1 à 9."
        Help_title = "Aide"

        Help_rules = "Règles du Sudoku"
        Help_software = "Comment utiliser le logciel"
        Help_validation = "Validation et correction"
        Help_description_validation = "Les chiffres en bleus ne sont pas modifiable. Ils sont fournis lorsque vous demandez une nouvelle grille de sudoku. Lorsque vous entrer un chiffre plus d'une fois dans une rangé, colonne ou secteur, les chiffres concernés sont affichés en rouge. Un chiffre noir sur un fond rouge indique un chiffre fournis lors de la création de la grille. Il n'est pas modifiable."
        Help_description_software = "Les chiffres en bleus sont générés par le logiciel et ne sont pas modifiable. Les chiffres en noir sont ceux que vous avez ajouter. Vous pouvez changer un chiffre noir simplement en cliquant dessus. Pour ajouter un chiffre à une case vide, cliquez simplement dessus. Lorsque vous cliquez sur un chiffre ou une case vide, une boite déroulante s'affiche vous permettant de choisir le chiffre désiré."
        Help_sub_title = "Comment utiliser et jouer à ce logiciel de Sudoku"
        Your_time = "Votre temps: "
        You_win = "Félicitation! "
        Menu_File = "Fichier"
        ' The labels for the language choices are identical in both subs. Each language's name
        ' therefore stays the same whichever language is active.
        Menu_Francais = "Francais"
        Menu_English = "English"
        Menu_help = "Aide"
        Menu_solution = "Afficher le Sudoku..."
        Menu_solution_only = "Solution seulement"
        Menu_Grid = "Grille seulement"
        Menu_Grid_solution = "Grille et solution"
        Menu_print = "Imprimer..."
        Menu_New = "Nouvelle Partie"
        Show_menu_print = "Imprimer"
        Show_print = "Imprimer"
        Show_print_setup = "Réglage de l'imprimante"
        Show_Options = "Options"
        Show_Exit = "Quiter"
        Show_Print_solution = "Solution"
        Show_Print_grid = "Grille pour jouer"
        Show_Print_grid_solution = "Grille et solution"
        Combo_null = "Annuler"

        Donation = "Vous aimez ce jeu, faites un don pour m'aider à produire des jeux de qualités. Cliquez ici."
        ' The link is a percent-encoded query string split over continued lines. Between the two
        ' subs, only its item name parameter differs, so any other parameter change must be made
        ' in both places.
        Donation_link = "https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=donate%40puzzle%2dsite%2eexample" & _
        "&item_name=Sudoku%20Player%20%2d%20Faire%20un%20don&no_shipping=0&no_note=1&tax=0&currency_code=CAD" & _
        "&lc=CA&bn=PP%2dDonationsBF&charset=UTF%2d8"
        License = "Ce logiciel est gratuit. Il est interdit de le vendre."
        ' This value is the same in both subs; only the surrounding text is translated.
        Software_link = "http://www.puzzle-site.example"
    End Sub

    ''' <summary>
    ''' Mirrors Francais field for field with English text. A field added to one sub needs a
    ''' matching line here, or switching languages would leave the other language's text in place.
    ''' </summary>
    Public Sub English()
        Difficulty = "Difficulty: "
        Difficulty_easy = "Easy"
        Difficulty_medium = "Medium"
        Difficulty_hard = "Hard"

        Print_show = "Print / show Sudoku"

        Print_solution = "Solution"
        Print_grid = "Grid for playing"
        Print_grid_solution = "Grid and solution"

        Show_try = "Number of tries: "

        Menu_language = "Language"

        ' As in Francais, this must come before About_text, which embeds its value at the moment
        ' of concatenation.
        Created_by = "Created by Welmevel-games"

        ' vbNewLine pairs produce blank lines between the paragraphs of the about text.
        About_text = "This Sudoku software is " & Created_by & vbNewLine & vbNewLine & _
        "A special thanks to some peoples who help me for quality testing and for the translation." & vbNewLine & vbNewLine & _
        "Thanks to..." & vbNewLine & "Alpha, Bravo7, delta2, echo, foxtrot and others testers"
        About_title = "About "

        ' Unlike the French version, each literal here ends in a space, so the sentences stay
        ' separated once they are joined.
        Help_Sudoku = "Sudoku is a logic-based number placement puzzle. The objective is to " & _
        "fill a 9 X 9 grid so that each column, each row, and each of the nine 3x3 boxes " & _
        "(also called blocks or regions) contains the digits from 1 to 9. " & _
        "The puzzle setter provides a partially completed grid."
        Help_title = "Help"

        Help_rules = "Sudoku rules"
        Help_software = "How use the software"
        Help_validation = "Validation and correct"
        Help_description_validation = "The puzzle setter provides a partially completed grid (blue numbers). You can not edit the blue numbers. When you enter a number more than one time in a row, column or region, theses numbers is showed in red. You can edit the red numbers. The blue number become black on red background (you can not edit it) "
        Help_description_software = "The puzzle setter provides a partially completed grid (blue numbers). You can not edit the blue numbers. To add a numbers in an empty square, or edit a black number, just click on it. A box is showed and you can choose the number you want. "
        Help_sub_title = "How to use and play to this Sudoku software"
        ' Like Difficulty and Show_try, this ends in a separator so a value can be concatenated
        ' directly after it.
        Your_time = "Your time: "
        You_win = "You WIN! "
        Menu_File = "File"
        ' Kept identical to the Francais sub, so the language choices read the same in either
        ' language.
        Menu_Francais = "Francais"
        Menu_English = "English"
        Menu_help = "Help"
        Menu_solution = "Show the Sudoku..."
        Menu_solution_only = "Solution only"
        Menu_Grid = "Grid only"
        Menu_Grid_solution = "Grid and solution"
        Menu_print = "Print..."
        Menu_New = "New game"
        Show_menu_print = "Print"
        Show_print = "Print"
        Show_print_setup = "Print setup"
        Show_Options = "Options"
        Show_Exit = "Exit"
        Show_Print_solution = "Solution"
        Show_Print_grid = "Grid for playing"
        Show_Print_grid_solution = "Grid and solution"
        Combo_null = "None"

        Donation = "You like this game, make a donnation to help me to produce other good game. Click here."
        ' Only the item name segment differs from the French link. The shared parts must be kept
        ' identical in both subs when either one is edited.
        Donation_link = "https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=donate%40puzzle%2dsite%2eexample" & _
        "&item_name=Sudoku%20Player%20%2d%20Make%20a%20donation&no_shipping=0&no_note=1&tax=0&currency_code=CAD" & _
        "&lc=CA&bn=PP%2dDonationsBF&charset=UTF%2d8"
        License = "This software is free. It can't be sold."
        Software_link = "http://www.puzzle-site.example"
    End Sub

End Module
