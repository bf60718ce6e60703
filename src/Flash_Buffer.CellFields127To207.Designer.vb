Partial Friend Class Flash_Buffer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each row is an address box, a hex text box and sixteen byte cells. The cell number is row
    ''' times 16 plus column, so row 12 holds _Cell_192 through _Cell_207. Renumbering a row or a
    ''' cell breaks that mapping.
    ''' </summary>
    Public WithEvents _HexText_12 As System.Windows.Forms.TextBox
    Public WithEvents _Address_12 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This is the last byte cell of row 12, column 15 (207 = 12 * 16 + 15).
    ''' </summary>
    Public WithEvents _Cell_207 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_206 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_205 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_204 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_203 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_202 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_201 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Column 8 of row 12, because 200 - 192 = 8.
    ''' </summary>
    Public WithEvents _Cell_200 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_199 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_198 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_197 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_196 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_195 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_194 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_193 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This is the first byte cell of row 12, column 0 (192 = 12 * 16).
    ''' </summary>
    Public WithEvents _Cell_192 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Row 11 covers _Cell_176 through _Cell_191, starting at 11 * 16 = 176.
    ''' </summary>
    Public WithEvents _HexText_11 As System.Windows.Forms.TextBox
    Public WithEvents _Address_11 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Because the field is WithEvents, assigning a new TextBox to it moves any Handles-clause
    ''' handlers from the old box to the new one. Assigning Nothing leaves the cell with no
    ''' handlers.
    ''' </summary>
    Public WithEvents _Cell_191 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_190 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_189 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_188 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_187 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_186 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_185 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_184 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_183 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_182 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_181 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_180 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_179 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_178 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_177 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_176 As System.Windows.Forms.TextBox
    Public WithEvents _HexText_10 As System.Windows.Forms.TextBox
    Public WithEvents _Address_10 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_175 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_174 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_173 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_172 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_171 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_170 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_169 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_168 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_167 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_166 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_165 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_164 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_163 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_162 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_161 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_160 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Row 9 covers _Cell_144 through _Cell_159, starting at 9 * 16 = 144.
    ''' </summary>
    Public WithEvents _HexText_9 As System.Windows.Forms.TextBox
    Public WithEvents _Address_9 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_159 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_158 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_157 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_156 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_155 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_154 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_153 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_152 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_151 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_150 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_149 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_148 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_147 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_146 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_145 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_144 As System.Windows.Forms.TextBox
    Public WithEvents _HexText_8 As System.Windows.Forms.TextBox
    Public WithEvents _Address_8 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_143 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_142 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_141 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_140 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_139 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_138 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_137 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_136 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_135 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_134 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_133 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_132 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_131 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_130 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_129 As System.Windows.Forms.TextBox
    Public WithEvents _Cell_128 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Row 7 covers _Cell_112 through _Cell_127, starting at 7 * 16 = 112.
    ''' </summary>
    Public WithEvents _HexText_7 As System.Windows.Forms.TextBox
    Public WithEvents _Address_7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This is the last byte cell of row 7, column 15 (127 = 7 * 16 + 15).
    ''' </summary>
    Public WithEvents _Cell_127 As System.Windows.Forms.TextBox
End Class
