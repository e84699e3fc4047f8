' Holds a built-in English-to-French phrase table for the program's messages, captions and status
' words. The table is a private, module-level ArrayList of Translation objects, so it exists once
' for the whole program and only code inside this module can read it. pr_load_translations fills
' it by appending one pair per phrase, grouped by screen, and the list keeps that insertion order.
' Many entries are sentence fragments that keep their leading or trailing spaces and punctuation,
' so whole messages are formed by joining several pieces with values placed between them. The
' table starts empty and stays empty until the loader has run.
Namespace PA
Module translate
    ' translation structure
    Private phrases As New ArrayList

    ''' <summary>
    ''' Pairs one English text with its French text. Both values are set in the constructor and can
    ''' be replaced later through the two properties.
    ''' </summary>
    Private Class Translation
        ''' <summary>
        ''' The backing fields are typed String even though the properties that expose them are
        ''' typed Object.
        ''' </summary>
        Private _english, _french As String
        ''' <summary>
        ''' Stores both texts exactly as given, including any surrounding spaces, doubled ampersands
        ''' or pipe separators, so each pair is kept character for character as written in the
        ''' loader.
        ''' </summary>
        Public Sub New(ByVal english As String, ByVal french As String)
            _english = english
            _french = french
        End Sub
        ''' <summary>
        ''' Returns the stored String as an Object, so a caller comparing it with text must treat it
        ''' as a string first, for example with CStr or ToString.
        ''' </summary>
        Property english() As Object
            Get
                Return _english
            End Get
            Set(ByVal Value As Object)
                ' Assigning an Object to a String field relies on implicit conversion, which
                ' compiles only with Option Strict Off. A non-string value is converted to its
                ' string form here, so the field never holds anything but a String.
                _english = Value
            End Set
        End Property
        ''' <summary>
        ''' Mirrors the english property for the French side: String storage behind an Object-typed
        ''' getter and setter.
        ''' </summary>
        Property french() As Object
            Get
                Return _french
            End Get
            Set(ByVal Value As Object)
                ' Same implicit Object-to-String conversion as the english setter, so a value such
                ' as the number 5 is stored as the text "5".
                _french = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Appends every built-in pair to the shared list. Nothing checks whether the list is already
    ''' filled, so each further call adds the whole set again and the count doubles after a second
    ''' call. In the address book entry just above the Address line, the doubled ampersand is the
    ''' Windows Forms escape that shows a single &amp; instead of marking an access key, and it is
    ''' doubled on both sides.
    ''' </summary>
    Sub pr_load_translations()
        ' EDITOR
        phrases.Add(New Translation("Nothing to copy !", "Rien à copier !"))
        ' INTERNET
        phrases.Add(New Translation("Failed to find web address.", "Impossible de trouver l'adresse web ."))
        ' ADDRESS BOOK new record default
        phrases.Add(New Translation("Street && No.", "Rue && No."))
        phrases.Add(New Translation("Address", "Adresse"))
        ' ADDRESS BOOK
        phrases.Add(New Translation("Add Address Book Details", "Ajouter les détails du carnet d'adresses."))
        phrases.Add(New Translation("Modify Address Book Details", "Modifier les détails du carnet d'adresses."))
        phrases.Add(New Translation("Please enter a surname.", "S'il vous plaît entrer un nom de famille."))
        phrases.Add(New Translation("An error occurred adding/modifying address book details.", "Une erreur est survenue ajouter / modifier les détails du carnet d'adresses."))
        ' BOOKING/B_CHECKOUT/B_CHECKIN
        phrases.Add(New Translation("overdue by ", "en retard de "))
        ' This fragment and the next end or start with a space so a day count placed between them
        ' reads correctly, e.g. "overdue by " + "3" + " day(s)." gives "overdue by 3 day(s)." The
        ' French side keeps the same spacing.
        phrases.Add(New Translation("early by ", "en avance par "))
        phrases.Add(New Translation(" day(s).", " jour(s)."))
        ' This line and the next hold two different English sentences (check-in and check-out)
        ' that share one identical French text, so the French side does not tell the two cases
        ' apart.
        phrases.Add(New Translation("Save check-in details but leave booking alone.", "Enregistrer, mais ne pas mettre à jour la réservation."))
        phrases.Add(New Translation("Save check-out details but leave booking alone.", "Enregistrer, mais ne pas mettre à jour la réservation."))
        phrases.Add(New Translation("The booking changes have been saved but the leaving date and check-in date do not match.", "La réservation changements ont été enregistrés, mais la date de départ et la date d'arrivée ne correspond pas."))
        phrases.Add(New Translation("The booking changes have been saved.", "La réservation changements ont été enregistrés."))
        phrases.Add(New Translation("However, the leaving date and check-out date do not match.", "Cependant, la nouvelle date et la date de départ ne correspondent pas."))
        ' Like the line before it, this sentence starts with "However," and is meant to follow the
        ' "changes have been saved" sentence rather than stand alone.
        phrases.Add(New Translation("However, the leaving time and check-out time must be on the same side of the threshold.", "Cependant, la nouvelle heure et l'heure de départ doivent être sur le même côté du seuil."))
        ' AUDIT: AUDITSELECT
        phrases.Add(New Translation("The audit date is between ", "la date d'audit est entre "))
        ' A bare connective with a space on each side. Together with the "between" lines and "
        ' (inclusive). " it builds a range such as "The audit date is between " + first date + "
        ' and " + second date + " (inclusive). ".
        phrases.Add(New Translation(" and ", " et "))
        phrases.Add(New Translation(" (inclusive). ", " (inclus). "))
        phrases.Add(New Translation("The booking start date is between ", "La date de réservation d'arrivée est entre "))
        phrases.Add(New Translation("The booking end date is between ", "La date de départ de réservation est entre "))
        phrases.Add(New Translation("The initials are blank.", "Les initiales sont vides."))
        ' Here and in the next lines, the entry ends with an opening single quote and no closing
        ' one, so the value and its closing quote have to be appended after it. The French side
        ' keeps the same quote.
        phrases.Add(New Translation("The initials are '", "Les initiales sont '"))
        phrases.Add(New Translation("The action is '", "L'action est '"))
        phrases.Add(New Translation("The type is '", "Le type est '"))
        ' These two entries end with a space and carry no quote, unlike their neighbours, so
        ' whatever follows them is appended directly after the space.
        phrases.Add(New Translation("The key ", "La clé "))
        phrases.Add(New Translation("The amount ", "Le montant "))
        phrases.Add(New Translation("The surname starts with '", "Le nom de famille commence par '"))
        phrases.Add(New Translation("The surname is '", "Le nom de famille est '"))
        phrases.Add(New Translation("The surname contains '", "Le nom de famille contient '"))
        phrases.Add(New Translation("Do you want to clear all the audit entries ?", "Voulez-vous effacer toutes les entrées de l'audit ?"))
        phrases.Add(New Translation("All audit entries have been deleted.", "Toutes les entrées d'audit ont été supprimés."))
        phrases.Add(New Translation("Please confirm that you wish to delete the displayed audit entries, i.e. where: ", "S'il vous plaît confirmer que vous souhaitez supprimer les entrées d'audit affichés , à savoir où: "))
        ' Count fragment: "Deleted " + "12" + " audit record(s)." reads "Deleted 12 audit
        ' record(s)." in either language.
        phrases.Add(New Translation("Deleted ", "Supprimé "))
        phrases.Add(New Translation(" audit record(s).", " enregistrement(s) d'audit."))
        ' Single quotes inside a double-quoted Visual Basic string need no escaping, so 'Id' and
        ' 'Amount' are stored as written.
        phrases.Add(New Translation("Please enter a number for the 'Id' value.", "S'il vous plaît entrez un numéro pour la valeur 'ID'."))
        phrases.Add(New Translation("Please enter an 'Amount' value or select 'Any'.", "S'il vous plaît entrer une valeur 'Montant' ou sélectionnez 'Tout'."))
        phrases.Add(New Translation("Please enter a number for the 'Amount' value.", "S'il vous plaît entrez un numéro pour la valeur 'Montant'."))
        phrases.Add(New Translation("Please enter a 'Surname' value or select 'Any'.", "S'il vous plaît entrer une valeur 'Nom de famille' ou sélectionnez 'Tous'."))
        phrases.Add(New Translation("An error has occurred - retrying but without using 'Time' column ...", "Une erreur est survenue - une nouvelle tentative , mais sans utiliser la colonne 'Heure' ..."))
        ' CONNECTION
        phrases.Add(New Translation("There is no database connection.", "Il n'y a aucune connexion de base de données."))
        phrases.Add(New Translation("Click 'Yes' to try and reconnect or 'No' to exit PetAdmin.", "Cliquez sur 'Oui' pour essayer de se reconnecter ou 'Non' pour quitter PetAdmin."))
        phrases.Add(New Translation("Reconnect failed:", "Reconnecter échoué:"))
        ' BACKUPS
        phrases.Add(New Translation("Setting the backup hours to '0' means you will not be prompted to backup. ", "Réglage des heures de sauvegarde à '0' signifie que vous ne serez pas invité à sauvegarder. "))
        phrases.Add(New Translation("Backups are essential in case of system failure. ", "Les sauvegardes sont essentielles en cas de défaillance du système. "))
        phrases.Add(New Translation("Are you sure you do NOT want to be prompted?", "Etes-vous sûr que vous ne voulez pas être invité ?"))
        phrases.Add(New Translation("Error updating number of retained backups !", "Il ya eu une erreur de mise à jour du nombre de sauvegardes conservées !"))
        phrases.Add(New Translation("Error updating backup hours prompt !", "Il ya eu une erreur de mise à jour de l'invite pour la sauvegarde !"))
        phrases.Add(New Translation("Repair Database", "Réparer la base de données"))
        phrases.Add(New Translation("Backup Now", "Sauvegarder maintenant"))
        phrases.Add(New Translation("There may be a problem accessing your backups.", "Il peut y avoir un problème d'accès à vos sauvegardes."))
        phrases.Add(New Translation("There is no backup folder defined for remote SQL Server/Express.", "Il n'y a pas dossier de sauvegarde à distance définie pour SQL Server/Express."))
        phrases.Add(New Translation("You are attempting to remotely backup your SQL Server/Express database.", "Vous tentez de sauvegarder à distance votre base de données de SQL Server/Express."))
        phrases.Add(New Translation("The backup path is local to the 'server' where your database resides.", "Le chemin de sauvegarde est local au 'serveur' où votre base de données réside."))
        phrases.Add(New Translation("Press OK to continue with backup.", "Appuyez sur OK pour continuer avec la sauvegarde."))
        ' Wraps a folder path: "The backup folder (" + path + ") is not accessible. " + the
        ' following advice sentence.
        phrases.Add(New Translation("The backup folder (", "Le dossier de sauvegarde ("))
        phrases.Add(New Translation(") is not accessible. ", ") n'est pas accessible. "))
        phrases.Add(New Translation("Please check the backup folder settings in the Preferences screen.", "S'il vous plaît vérifier les paramètres du dossier de sauvegarde dans l'écran Préférences ."))
        phrases.Add(New Translation("The backup file already exists. Try again - if it fails then please refer to the 'Help' file.", "Le fichier de sauvegarde existe déjà . Essayez à nouveau - si elle échoue, alors s'il vous plaît se référer à la 'Aide' fichier."))
        ' The "copying ..." fragments form a progress message around two paths: opening text,
        ' first path, the ") to destination (" style joiner, second path, and a closing bracket.
        phrases.Add(New Translation("copying database (", "base de données de la copie ("))
        phrases.Add(New Translation(") to destination (", ") À destination ("))
        phrases.Add(New Translation("compacting DB - a backup file was not produced", "compactage base de données - un fichier de sauvegarde n'a pas été produit"))
        phrases.Add(New Translation("copying compacted database (", "base de données compactée de copie ("))
        phrases.Add(New Translation(") to backup destination (", ") à destination de la sauvegarde ("))
        phrases.Add(New Translation(") over live database (", ") sur la base de données en direct ("))
        phrases.Add(New Translation("Remote backup complete - please check the 'server' folder to confirm backup was successful.", "Télécommande complète de sauvegarde - s'il vous plaît vérifier le dossier 'serveur' pour confirmer sauvegarde a réussi."))
        phrases.Add(New Translation("Backup was successful, deleting old backups.", "Sauvegarde a réussi, en supprimant les anciennes sauvegardes."))
        phrases.Add(New Translation("Backup was successful.", "Sauvegarde a réussi."))
        phrases.Add(New Translation("Database repair was successful.", "Base de données de réparation était réussie."))
        phrases.Add(New Translation("Backup failed.", "La sauvegarde a échoué."))
        ' This sentence and the next are two halves of one removable-media hint, split across two
        ' entries.
        phrases.Add(New Translation("If your backup path is to a removable media (eg. floppy, Zip drive, CD-RW etc)", "Si votre chemin de sauvegarde est un support amovible (par ex . disquette , lecteur zip , CD-RW , etc.)"))
        phrases.Add(New Translation("then please ensure the media is in the drive and try again.", "alors s'il vous plaît assurer le support est dans le lecteur et réessayez."))
        phrases.Add(New Translation("Backup failed:", "Échec de la sauvegarde:"))
        phrases.Add(New Translation("You can only restore a database if you are connected to a local instance of SQL Server/Express.", "Vous pouvez restaurer une base de données que si vous êtes connecté à une instance locale de SQL Server/Express."))
        ' The backslash is stored as a literal character, because Visual Basic string literals
        ' have no backslash escapes.
        phrases.Add(New Translation("For example 'Server' can be (local)\sqlexpress or even ", "Par exemple 'Serveur' peut être (local)\sqlexpress ou même "))
        ' File dialog filter text made of alternating description|pattern segments. Four segments
        ' make two choices, so only the descriptions are translated, while the patterns and the
        ' three pipe separators must stay identical on both sides for the filter to parse.
        phrases.Add(New Translation("Backup files (bup_*.mdb)|bup_*.mdb|All Files (*.*)|*.*", "Les fichiers de sauvegarde (bup_*.mdb)|bup_*.mdb|Tous les fichiers (*.*)|*.*"))
        phrases.Add(New Translation("SQL databases (sql_*.bak)|sql_*.bak|All Files (*.*)|*.*", "Bases de données SQL (sql_*.bak)|sql_*.bak|Tous les fichiers (*.*)|*.*"))
        phrases.Add(New Translation("Do you want to restore the database from ", "Voulez-vous restaurer la base de données de "))
        phrases.Add(New Translation("PLEASE NOTE: THIS DELETES YOUR CURRENT DATABASE", "S'IL VOUS PLAÎT NOTE : Cela supprime votre base de données"))
        ' Ends with "from " so the chosen file name can be appended directly.
        phrases.Add(New Translation("You have not selected the most recent backup, are you sure you want to restore the database from ", "Vous avez pas sélectionné la sauvegarde la plus récente , êtes-vous sûr que vous voulez restaurer la base de données de "))
        phrases.Add(New Translation("Restore was successful!", "Restauration a réussi!"))
        phrases.Add(New Translation("Restore failed:", "Échec de la restauration:"))
        phrases.Add(New Translation("The selected file does not have the correct file extension - restore cancelled.", "Le fichier sélectionné ne possède pas l'extension de fichier correct - restaurer annulé."))
        phrases.Add(New Translation("Error making copy of backup before restore.", "il y avait une erreur de faire une copie de la sauvegarde avant la restauration"))
        phrases.Add(New Translation("Error copying backup database (", "Il y avait une erreur de copier la base de données de sauvegarde ("))
        phrases.Add(New Translation("Database restore from: ", "Restaurer la base de données de "))
        phrases.Add(New Translation(" to ", " à "))
        phrases.Add(New Translation("The database restore has FAILED.", "La base de données de restauration a échoué."))
        phrases.Add(New Translation("Restore was successful, restarting PetAdmin.", "Restauration a réussi, redémarrer PetAdmin."))
        phrases.Add(New Translation("The selected path is local to the 'server' where your database resides and must be valid.", "Le chemin sélectionné est local au 'serveur' où votre base de données réside et doit être valide."))
        ' Exact duplicate, in both languages, of the "backup file already exists" pair added
        ' earlier in this group, so the list holds that phrase twice.
        phrases.Add(New Translation("The backup file already exists. Try again - if it fails then please refer to the 'Help' file.", "Le fichier de sauvegarde existe déjà . Essayez à nouveau - si elle échoue, alors s'il vous plaît se référer à la 'Aide' fichier."))
        phrases.Add(New Translation("Automatic backup now set up to run from this PC (", "Sauvegarde automatique maintenant configuré pour fonctionner à partir de ce PC ("))
        ' DATAGRID
        phrases.Add(New Translation("The notes or flags have been changed, would you like to save the changes?", "Les notes ou indicateurs ont été modifiés, aimeriez-vous enregistrer les modifications ?"))
        phrases.Add(New Translation("You have flagged notes for highlighting at check in/out but have not entered any notes.", "Vous avez marqué notes pour mettre en évidence à l'arrivée/départ, mais ne l'avez pas entré de notes."))
        phrases.Add(New Translation(" - <<< FLAG ON CHECK IN >>>", " - <<< INDIQUER SUR ARRIVÉE >>> "))
        phrases.Add(New Translation(" - <<< FLAG ON CHECK OUT >>>", " - <<< INDIQUER SUR LE DÉPART >>> "))
        ' GENERAL
        phrases.Add(New Translation("", ""))
        ' Together with the entry just above, these eleven pairs carry no text in either language.
        ' They still each add one element to the list and shift the position of every later entry.
        phrases.Add(New Translation("", ""))
        phrases.Add(New Translation("", ""))
        phrases.Add(New Translation("", ""))
        phrases.Add(New Translation("", ""))
        phrases.Add(New Translation("", ""))
        phrases.Add(New Translation("", ""))
        phrases.Add(New Translation("", ""))
        phrases.Add(New Translation("", ""))
        phrases.Add(New Translation("", ""))
        phrases.Add(New Translation("", ""))
        ' BUTTONS
        phrases.Add(New Translation("Cancelled", "Annulé"))
        phrases.Add(New Translation("No show", "Pas Arrivé"))
        ' Two spellings ("No show" and "No-show") map to the same French word, so either English
        ' form finds a pair. "Stand By" and "Stand-By" below follow the same pattern.
        phrases.Add(New Translation("No-show", "Pas Arrivé"))
        phrases.Add(New Translation("Confirmed", "Confirmé"))
        phrases.Add(New Translation("Provisional", "Provisoire"))
        phrases.Add(New Translation("Stand By", "Attendre"))
        phrases.Add(New Translation("Stand-By", "Attendre"))
        phrases.Add(New Translation("Adhoc", "Ad hoc"))
        ' Ends with " - " so a value can be appended, e.g. "Unknown - " + code.
        phrases.Add(New Translation("Unknown - ", "Inconnu - "))
        phrases.Add(New Translation("Yes", "Oui"))
        phrases.Add(New Translation("Peak", "Haut"))
        phrases.Add(New Translation("Low", "Bas"))
        ' CONTROLS ADDRESSBOOK
        phrases.Add(New Translation("Add", "Ajouter"))
        phrases.Add(New Translation("Delete", "Effacer"))
        phrases.Add(New Translation("Cancel", "Annuler"))
        ' The French side of "Undo" is empty, so this pair supplies no French caption.
        phrases.Add(New Translation("Undo", ""))
        phrases.Add(New Translation("Modify", "Modifier"))
        phrases.Add(New Translation("Confirm", "Confirmer"))
        ' INVOICE
        phrases.Add(New Translation("Booking", "Réservation"))
        phrases.Add(New Translation("Adhoc invoice", "Facture Ad hoc"))
        phrases.Add(New Translation("Payment", "Paiement"))
        ' A final pair with no text on either side closes the list.
        phrases.Add(New Translation("", ""))


    End Sub

End Module
End Namespace
