''' <summary>
''' uc_aufnahmen's AufnahmeChanged event: the id of the case (tblVerordnungsZyklen) now shown.
''' </summary>
Public Delegate Sub AufnahmeChangedEventHandler(ByVal new_vozID As Integer)
