<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_NmrFileData
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ClientNameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRADEREX_NmrFileData))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.VelraLinLink = New System.Windows.Forms.LinkLabel()
        Me.DRADEREX_NmrNamesList = New System.Windows.Forms.ComboBox()
        Me.AstroMailTo = New System.Windows.Forms.Label()
        Me.DRADEREX_NmrFileData_Cncl = New System.Windows.Forms.Button()
        Me.DRADEREX_NmrFileData_OK = New System.Windows.Forms.Button()
        ClientNameLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ClientNameLabel
        '
        ClientNameLabel.AutoSize = True
        ClientNameLabel.CausesValidation = False
        ClientNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ClientNameLabel.ForeColor = System.Drawing.Color.Blue
        ClientNameLabel.Location = New System.Drawing.Point(57, -1)
        ClientNameLabel.Name = "ClientNameLabel"
        ClientNameLabel.Size = New System.Drawing.Size(111, 13)
        ClientNameLabel.TabIndex = 34
        ClientNameLabel.Text = "Choose name from file"
        ClientNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox1.Location = New System.Drawing.Point(71, 36)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(139, 20)
        Me.TextBox1.TabIndex = 35
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "feedback@numerology.example"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VelraLinLink
        '
        Me.VelraLinLink.AccessibleName = "VelraLinLink"
        Me.VelraLinLink.AccessibleRole = System.Windows.Forms.AccessibleRole.IpAddress
        Me.VelraLinLink.AutoEllipsis = True
        Me.VelraLinLink.AutoSize = True
        Me.VelraLinLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VelraLinLink.Location = New System.Drawing.Point(15, 59)
        Me.VelraLinLink.Name = "VelraLinLink"
        Me.VelraLinLink.Size = New System.Drawing.Size(204, 13)
        Me.VelraLinLink.TabIndex = 32
        Me.VelraLinLink.TabStop = True
        Me.VelraLinLink.Text = "http://www.numerology.example"
        Me.VelraLinLink.UseMnemonic = False
        '
        'DRADEREX_NmrNamesList
        '
        Me.DRADEREX_NmrNamesList.AccessibleName = "DRADEREX_NmrNamesList.Text=BiosNamesList.SelectedItem"
        Me.DRADEREX_NmrNamesList.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.DRADEREX_NmrNamesList.AllowDrop = True
        Me.DRADEREX_NmrNamesList.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.DRADEREX_NmrNamesList.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NmrNamesList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DRADEREX_NmrNamesList.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_NmrNamesList.ForeColor = System.Drawing.Color.Black
        Me.DRADEREX_NmrNamesList.Items.AddRange(New Object() {"AARON CHARLES RODGERS,  DOB1: =  12/2/1983", "ADDISON MITCHELL MCCONNELL III,  DOB1: =  2/20/1942", "ADDISON MITCHELL MCCONNELL JR,  DOB1: =  2/20/1942", "ADDISON MITCHELL MCCONNELL,  DOB1: =  2/20/1942", "AHMAD AL ALIWI ISSA,  DOB1: =  4/17/1999", "ALBERT LINCOLN ROKER JUNIOR,  DOB1: =  8/20/1954", "ALEXANDER BORIS DE PFEFFEL JOHNSON,  DOB1: =  6/19/1964", "ANGELA BRIGID LANSBURY,  DOB1: =  10/16/1925", "ANITA FAYE HILL,  DOB1: = 7/30/1956", "ANTHONY QUINN WARNER,  DOB1: =  1/17/1957", "AUDREY ELIZABETH HALE,  DOB1: =  3/24/1995", "BENJAMIN OBADIAH FOSTER,  DOB1: =  2/9/1985", "BERNARD SANDERS,  DOB1: =  9/8/1941", "BEYONCE BEYONCE GISELLE KNOWLES,  DOB1: =  9/4/1981", "BRETT MICHAEL KAVANAUGH,  DOB1: =  2/12/1965", "BRITTNEY YEVETTE GRINER,  DOB1: =  10/18/1990", "BROCK PURDY,  DOB1: =  12/27/1999", "BRYAN CHRISTOPHER KOHBERGER,  DOB1: =  11/21/1994", "CARLETHIA NICHOLE RUSSELL,  DOB1: =  7/22/1997", "CEDRIC MYRON BENSON,  DOB1: =  12/28/1982", "CHERIF CHEKATT,  DOB1: =  2/4/1989", "CHRISTIAN JACKSON MCCAFFREY,  DOB1: =  6/7/1996", "CHRISTINE MARGARET BLASEY,  DOB1: =  11/28/1966", "CHRISTOPHER DARNELL JONES JUNIOR,  DOB1: =  11/7/1999", "CHRISTOPHER JULIUS ROCK III,  DOB1: =  2/7/1965", "CLARENCE THOMAS,  DOB1: =  6/23/1948", "CONNOR BETTS,  DOB1: =  10/28/1994", "DAMAR ROMEYELLE HAMLIN,  DOB1: =  3/24/1998", "PETER LOWELL HANSBY,  DOB1: =  1/27/1964", "DEMI DEVONNE LOVATO,  DOB1: =  8/20/1992", "DEREK MICHAEL CHAUVIN,  DOB1: =  3/19/1976", "DEVIN PATRICK KELLY,  DOB1: =  2/21/1991", "MARCUS OWEN TRELLAND,  DOB1: =  4/15/1992", "DONALD JOHN TRUMP,  DOB1: =  6/14/1946", "DONALD MCNICHOL SUTHERLAND,  DOB1: =  7/17/1935", "EDWARD SCOTT PRUITT,  DOB1: =  5/9/1968", "ELIZABETH ALEXANDRA MARY WINDSOR,  DOB1: =  4/21/1926", "ELIZABETH LYNNE CHENEY,  DOB1: =  7/28/1966", "ELON REEVE MUSK,  DOB1: =  6/28/1971", "NATHAN PAUL FIRBECK,  DOB1: =  5/24/1971", "HAROLD DEAN MOSSLEY,  DOB1: =  5/4/1952", "GEORGE ANTHONY DEVOLDER SANTOS,  DOB1: =  7/22/1988", "GEORGE HERBERT WALKER BUSH,  DOB1: =  6/12/1924", "GEORGE PERRY FLOYD,  DOB1: =  10/14/1973", "GLENN ALLEN YOUNGKIN,  DOB1: =  12/9/1966", "HAKEEM SEKOU JEFFRIES,  DOB1: =  8/4/1970", "HENRY CHARLES ALBERT DAVID WINDSOR,  DOB1: =  9/15/1984", "HERBERT RAYMOND MCMASTER,  DOB1: =  7/24/1962", "HOPE CHARLOTTE HICKS,  DOB1: =  10/21/1988", "IDRIS AKUNA ELBA,  DOB1: =  9/6/1972", "ILHAN ABDULLAHI OMAR,  DOB1: =  10/4/1981", "JAKE THOMAS PATRICK,  DOB1: =  1/1/1997", "JAKE THOMAS PATTERSON,  DOB1: =  1/1/1997", "JALEN ALEXANDER HURTS,  DOB1: =  8/7/1998", "JAMES ALEX FIELDS,  DOB1: =  4/26/1997", "CALVIN REED ORTMAN,  DOB1: =  8/2/1984", "LEONARD FRANK DASHWELL,  DOB1: =  8/2/1984", "JAMES DOUGLAS MUIR LENO,  DOB1: =  4/28/1950", "JAMES EARL RAY,  DOB1: =  3/10/1928", "JAMES MICHAEL JOHNSON,  DOB1: =  1/30/1972", "JAMES NORMAN MATTIS,  DOB1: =  9/8/1950", "JAMES ROBERT CRUMBLEY,  DOB1: =  7/25/1976", "JARED COREY KUSHNER,  DOB1: =  1/10/1981", "JARED THOMAS GOFF,  DOB1: =  10/14/1994", "JAYLAND WALKER,  DOB1: =  7/20/1996", "JEREMY LEE RENNER,  DOB1: =  1/7/1971", "JOE MANCHIN III,  DOB1: =  8/24/1947", "JOHN FRANCIS KELLY,  DOB1: =  5/11/1950", "JORDAN ALEXANDER LOVE,  DOB1: =  11/2/1998", "JORGE MARIO BERGOGLIO,  DOB1: =  12/17/1936", "JOSEPH MICHAEL ARPAIO,  DOB1: =  6/14/1932", "JOSEPH ROBINETTE BIDEN JUNIOR,  DOB1: =  11/20/1942", "JOSEPH ROBINETTE BIDEN,  DOB1: =  11/20/1942", "JUSSIE LANGSTON MIKHA SMOLLETT,  DOB1: =  6/21/1982", "JUSTIN JAMES WATT,  DOB1: =  3/22/1989", "KAMALA DEVI HARRIS,  DOB1: =  10/20/1964", "KEVIN OWEN MCCARTHY,  DOB1: =  1/26/1965", "KIM JONG UN,  DOB1: =  1/8/1982", "KYLE HOWARD RITTENHOUSE,  DOB1: =  1/3/2003", "KYRSTEN LEA SINEMA,  DOB1: =  6/12/1976", "LAS VEGAS,  DOB1: =  3/16/1911", "LAURA BARRON LOPEZ,  DOB1: =  2/8/1995", "LISA MARIE PRESLEY,  DOB1: =  2/1/1968", "LUIGI NICHOLAS MANGIONE,  DOB1: =  5/6/1998", "MAHLON MITCHELL,  DOB1: =  2/24/1977", "MANDELA BARNES,  DOB1: =  12/1/1986", "MARIA SARA BARTIROMO,  DOB1: =  9/11/1967", "MARIIA BUTINA,  DOB1: =  11/10/1988", "MARJORIE TAYLOR,  DOB1: =  5/27/1974", "MARK GAUVREAU JUDGE,  DOB1: =  9/24/1964", "MARK STEVE DOMINGO,  DOB1: =  2/9/1993", "MARTIN LUTHER KING JUNIOR,  DOB1: =  1/15/1929", "MATTHEW ALAN LIVELSBERGER,  DOB1: =  7/22/1987", "MICHAEL DEAN COHEN,  DOB1: =  8/25/1966", "MICHAEL THOMAS FLYNN,  DOB1: =  12/1/1958", "EDNA LOUISE PARKHILL,  DOB1: =  6/18/1933", "NASIM NAJAFI AGHDAM,  DOB1: =  4/5/1979", "NASIM NAJAFI AGHDAM,  DOB1: =  4/5/1979", "NIKOLAS JACOB CRUZ,  DOB1: =  9/24/1998", "NIMRATA RANDHAWA,  DOB1: =  1/20/1972", "ORPAH GAIL WINFREY,  DOB1: =  1/29/1954", "PATRICK LAVON MAHOMES,  DOB1: =  9/17/1995", "PATRICK WOOD CRUSIUS,  DOB1: =  7/27/1998", "RACHEL MEGHAN MARKLE,  DOB1: =  8/4/1981", "RALPH SHEARER NORTHAM,  DOB1: =  9/13/1959", "REX WAYNE TILLERSON,  DOB1: =  3/23/1952", "ROBERT FRANCIS OROURKE,  DOB1: =  9/26/1972", "WALTER K FENNIMORE,  DOB1: =  9/12/1946", "GORDON ASHBY,  DOB1: =  8/18/1965", "DOUGLAS VANCE MERRIWEATHER,  DOB1: =  6/14/1968", "ROBERT PHILLIPS CORKER JUNIOR,  DOB1: =  8/24/1952", "ROBERT SWAN MUELLER,  DOB1: =  8/7/1944", "ROBIN RENE ROBERTS,  DOB1: =  11/23/1960", "RONALD HAROLD JOHNSON,  DOB1: =  4/8/1955", "ROY STEWART MOORE,  DOB1: =  2/11/1947", "RUDOLPH WILLIAM LOUIS GIULIANI,  DOB1: =  5/28/1944", "SAMUEL ANTHONY ALITO JUNIOR,  DOB1: =  4/1/1950", "SAYFULLO HABIBULLAEVIC SAIPOV,  DOB1: =  2/8/1988", "SAYFULLO HABIBULLAEVIC SAIPOV,  DOB1: =  2/8/1988", "SEAN PATRICK HANNITY,  DOB1: =  12/30/1961", "SEBASTIAN LUKACS GORKA,  DOB1: =  10/22/1970", "SELENA MARIE GOMEZ,  DOB1: =  7/22/1992", "SHAMSUD DIN JABBAR,  DOB1: =  10/26/1982", "LYDIA ROSE KEMPTON,  DOB1: =  2/9/1984", "SHAWN COREY CARTER,  DOB1: =  12/4/1969", "SKYLAR JOHN THOMPSON,  DOB1: =  6/4/1997", "STEPHEN CRAIG PADDOCK,  DOB1: =  4/9/1953", "STEVEN JOSHUA WIGGINS,  DOB1: =  12/19/1986", "IRENE CALLOWAY,  DOB1: =  5/14/1957", "TANNER LYNN HORNER,  DOB1: =  8/8/1991", "TAYLOR DENISE CORONADO,  DOB1: =  11/23/1997", "TAYLOR DENISE SCHABUSINESS,  DOB1: =  11/23/1997", "TERENCE RICHARD MCAULIFFE,  DOB1: =  2/9/1957", "TERRY PAXTON BRADSHAW,  DOB1: =  9/2/1948", "THOMAS EDWARD PATRICK BRADY JUNIOR,  DOB1: =  8/3/1977", "THOMAS MATTHEW CROOKS,  DOB1: =  9/20/2003", "TIMOTHY JAMES WALZ,  DOB1: =  4/6/1964", "TIMOTHY JERRELL CUNNINGHAM,  DOB1: =  12/21/1982", "VICTOR ALLEN STROMBERG,  DOB1: =  4/14/1962", "TOBY KEITH COVEL,  DOB1: =  7/8/1961", "TYLER ISAIAH HUNTLEY,  DOB1: =  2/3/1998", "TYRE DEANDRE NICHOLS,  DOB1: =  6/5/1993", "UNITED STATES OF AMERICA,  DOB1: =  7/4/1776", "VIRGINIA LAMP,  DOB1: =  2/23/1957", "VLADIMIR VLADIMIROVICH PUTIN,  DOB1: =  10/7/1952", "VOLODYMYR OLEKSANDROVYCH ZELENSKYY,  DOB1: =  1/25/1978", "VOLODYMYR ZELENSKYY,  DOB1: =  1/25/1978", "WALTINE TORRE NAUATA JUNIOR,  DOB1: =  2/12/1982", "WILLIAM CLAY MATTHEWS,  DOB1: =  5/14/1986", "WILLIAM PELHAM BARR,  DOB1: =  5/23/1950", "WILLIE HOWARD MAYS JUNIOR,  DOB1: =  5/6/1931"})
        Me.DRADEREX_NmrNamesList.Location = New System.Drawing.Point(7, 15)
        Me.DRADEREX_NmrNamesList.MaxDropDownItems = 10
        Me.DRADEREX_NmrNamesList.MaxLength = 50
        Me.DRADEREX_NmrNamesList.Name = "DRADEREX_NmrNamesList"
        Me.DRADEREX_NmrNamesList.Size = New System.Drawing.Size(212, 21)
        Me.DRADEREX_NmrNamesList.Sorted = True
        Me.DRADEREX_NmrNamesList.TabIndex = 1
        '
        'AstroMailTo
        '
        Me.AstroMailTo.AutoSize = True
        Me.AstroMailTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AstroMailTo.Location = New System.Drawing.Point(8, 39)
        Me.AstroMailTo.Name = "AstroMailTo"
        Me.AstroMailTo.Size = New System.Drawing.Size(77, 13)
        Me.AstroMailTo.TabIndex = 33
        Me.AstroMailTo.Text = "Comments to:  "
        '
        'DRADEREX_NmrFileData_Cncl
        '
        Me.DRADEREX_NmrFileData_Cncl.AccessibleName = "DRADEREX_NmrFileData_Cncl"
        Me.DRADEREX_NmrFileData_Cncl.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_NmrFileData_Cncl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DRADEREX_NmrFileData_Cncl.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_NmrFileData_Cncl.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NmrFileData_Cncl.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DRADEREX_NmrFileData_Cncl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_NmrFileData_Cncl.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_NmrFileData_Cncl.Location = New System.Drawing.Point(143, 75)
        Me.DRADEREX_NmrFileData_Cncl.Name = "DRADEREX_NmrFileData_Cncl"
        Me.DRADEREX_NmrFileData_Cncl.Size = New System.Drawing.Size(67, 23)
        Me.DRADEREX_NmrFileData_Cncl.TabIndex = 31
        Me.DRADEREX_NmrFileData_Cncl.Text = "Cancel"
        Me.DRADEREX_NmrFileData_Cncl.UseVisualStyleBackColor = False
        '
        'DRADEREX_NmrFileData_OK
        '
        Me.DRADEREX_NmrFileData_OK.AccessibleName = "DRADEREX_NmrFileData_OK"
        Me.DRADEREX_NmrFileData_OK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_NmrFileData_OK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DRADEREX_NmrFileData_OK.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_NmrFileData_OK.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NmrFileData_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.DRADEREX_NmrFileData_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_NmrFileData_OK.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_NmrFileData_OK.Location = New System.Drawing.Point(11, 75)
        Me.DRADEREX_NmrFileData_OK.Name = "DRADEREX_NmrFileData_OK"
        Me.DRADEREX_NmrFileData_OK.Size = New System.Drawing.Size(67, 23)
        Me.DRADEREX_NmrFileData_OK.TabIndex = 30
        Me.DRADEREX_NmrFileData_OK.Text = "OK"
        Me.DRADEREX_NmrFileData_OK.UseVisualStyleBackColor = False
        '
        'DRADEREX_NmrFileData
        '
        Me.AccessibleDescription = "DRADEREX_NmrFileData"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.CancelButton = Me.DRADEREX_NmrFileData_Cncl
        Me.ClientSize = New System.Drawing.Size(223, 98)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.VelraLinLink)
        Me.Controls.Add(Me.DRADEREX_NmrNamesList)
        Me.Controls.Add(Me.AstroMailTo)
        Me.Controls.Add(Me.DRADEREX_NmrFileData_Cncl)
        Me.Controls.Add(Me.DRADEREX_NmrFileData_OK)
        Me.Controls.Add(ClientNameLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DRADEREX_NmrFileData"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected WithEvents TextBox1 As System.Windows.Forms.TextBox
    Protected WithEvents VelraLinLink As System.Windows.Forms.LinkLabel
    Protected Friend WithEvents DRADEREX_NmrNamesList As System.Windows.Forms.ComboBox
    Protected WithEvents AstroMailTo As System.Windows.Forms.Label
    Protected WithEvents DRADEREX_NmrFileData_Cncl As System.Windows.Forms.Button
    Protected WithEvents DRADEREX_NmrFileData_OK As System.Windows.Forms.Button
End Class
