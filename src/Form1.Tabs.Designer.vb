Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Lession4 As System.Windows.Forms.TabPage
    Friend WithEvents _5Romeo___Juliet_Act_1__Scene_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents _4The_Devil_in_the_Belfry As System.Windows.Forms.LinkLabel
    Friend WithEvents _3Babes_in_the_Jungle As System.Windows.Forms.LinkLabel
    Friend WithEvents _2The_Childs_Story As System.Windows.Forms.LinkLabel
    Friend WithEvents _1The_Californians_Tale As System.Windows.Forms.LinkLabel
    Friend WithEvents Lession3 As System.Windows.Forms.TabPage
    Friend WithEvents _5advance_wrap_up As System.Windows.Forms.LinkLabel
    Friend WithEvents _4accuracy_drills As System.Windows.Forms.LinkLabel
    Friend WithEvents _3symbol_and_advance_punctuation As System.Windows.Forms.LinkLabel
    Friend WithEvents _2skil_builder As System.Windows.Forms.LinkLabel
    Friend WithEvents _1keyboard_quaderents As System.Windows.Forms.LinkLabel
    Friend WithEvents Lession2 As System.Windows.Forms.TabPage
    Friend WithEvents _9intermediate_wrap_up As System.Windows.Forms.LinkLabel
    Friend WithEvents _8speed_drills As System.Windows.Forms.LinkLabel
    Friend WithEvents _7numbers_letters_numbers As System.Windows.Forms.LinkLabel
    Friend WithEvents _6most_common_english_word As System.Windows.Forms.LinkLabel
    Friend WithEvents _5basic_punctuation As System.Windows.Forms.LinkLabel
    Friend WithEvents _4learn_to_burst_capital_word As System.Windows.Forms.LinkLabel
    Friend WithEvents _3learn_to_burst_a_capital_letter As System.Windows.Forms.LinkLabel
    Friend WithEvents _2alphabet_soup_N_Z_ As System.Windows.Forms.LinkLabel
    Friend WithEvents _1alphabet_soup_A_M_ As System.Windows.Forms.LinkLabel
    Friend WithEvents lession1 As System.Windows.Forms.TabPage
    Friend WithEvents _9begineer_wrap_up As System.Windows.Forms.LinkLabel
    Friend WithEvents _8easy_bottom_row_words As System.Windows.Forms.LinkLabel
    Friend WithEvents _7easy_top_row_words As System.Windows.Forms.LinkLabel
    Friend WithEvents _6easy_home__row_words As System.Windows.Forms.LinkLabel
    Friend WithEvents _5venturing_out As System.Windows.Forms.LinkLabel
    Friend WithEvents _4home_row_and_beyond As System.Windows.Forms.LinkLabel
    Friend WithEvents _3the_bottom_row_key As System.Windows.Forms.LinkLabel
    Friend WithEvents _2the_top_row_keys As System.Windows.Forms.LinkLabel
    Friend WithEvents _1the_home_row_keys As System.Windows.Forms.LinkLabel
    Friend WithEvents lession5 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents lession6 As System.Windows.Forms.TabPage
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents _11 As System.Windows.Forms.LinkLabel
End Class
