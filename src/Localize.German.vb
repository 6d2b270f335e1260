' Adds a German message table to Localize, keyed by the same English sentences as the Chinese
' table, but every value is still the English sentence. Localize.L has no German branch, so a
' German locale falls to its default and returns the caller's text without consulting this
' dictionary.
Partial Public Class Localize
    ''' <summary>
    ''' Because this class is nested and Protected Friend, the bare name German inside Localize
    ''' resolves to this type.
    ''' </summary>
    Protected Friend Class German
        ''' <summary>
        ''' Lookups are exact and case-sensitive, so "Hello guy" without the exclamation mark would
        ''' miss. The indexer then throws KeyNotFoundException, which is why L checks Keys.Contains
        ''' before indexing its Chinese table.
        ''' </summary>
        Protected Friend Shared Localize As New Dictionary(Of String, String) From {
       {"Please install The Sims 3", "Please install The Sims 3"}, _
       {"I detect that your game is running. Pease close the game and reopen me.", "I detect that your game is running. Pease close the game and reopen me"}, _
       {"Hello guy!", "Hello guy!"}, _
       {"I detect that you have already open me.", "I detect that you have already open me."}, _
       {"Please choose the place to save your game profile", "Please choose the place to save your game profile"}, _
       {"Profile has been successfully saved!", "Profile has been successfully saved!"}, _
       {"Profile has been successfully loaded!", "Profile has been successfully loaded!"}, _
       {"Please choose the game profile to load", "Please choose the game profile to load"}, _
       {"Your user name is different from the profile's. Are you sure to continue?", "Your user name is different from the profile's. Are you sure to continue?"},
      {"Attention", "Attention"}, _
      {"If you choose this mode, all custom content you install during playing time will be lost. Are you sure to continue?", "If you choose this mode, all custom content you install during playing time will be lost. Are you sure to continue?"}, _
       {"Please choose your save folder", "Please choose your save folder"}, _
       {"Save has been successfully loaded!", "Save has been successfully loaded!"},
      {"This folder doesn't have a proper config. Are you choosing wrong folder?", "This folder doesn't have a proper config. Are you choosing wrong folder?"}
      }

    End Class
End Class
