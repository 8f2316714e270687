''' <summary>
''' The prompt before the close-time backup: Yes opens the backup screen, No closes without a
''' backup, Cancel keeps the program open. The buttons' DialogResult is the answer.
''' </summary>
Public Class frmBackupPrompt

End Class
