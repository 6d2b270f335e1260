' Holds an English message table in the Localize partial class, keyed by the same whole-sentence
' strings as the Chinese table. Localize.L returns its argument directly for "en-US" and for every
' other non-Chinese locale, so that method never reads this dictionary.
Partial Public Class Localize
    ''' <summary>
    ''' Protected Friend makes this class reachable from code in this assembly and from types
    ''' deriving from Localize.
    ''' </summary>
    Protected Friend Class English
        ''' <summary>
        ''' Values repeat their keys, except that the running-game message drops its final period.
        ''' Keys are matched exactly and case-sensitively, and a duplicate key would raise
        ''' ArgumentException when the class initializes.
        ''' </summary>
        Public Shared Localize As New Dictionary(Of String, String) From {
       {"Please install The Sims 3", "Please install The Sims 3"}, _
       {"I detect that your game is running. Pease close the game and reopen me.", "I detect that your game is running. Pease close the game and reopen me"}, _
       {"Hello guy!", "Hello guy!"}, _
       {"I detect that you have already open me.", "I detect that you have already open me."}, _
       {"Please choose the place to save your game profile", "Please choose the place to save your game profile"}, _
       {"Profile has been successfully saved!", "Profile has been successfully saved!"}, _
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
