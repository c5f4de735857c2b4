<?xml version="1.0" encoding="UTF-8"?>
<!-- Preview of the e-declaration VAT-7 (13) prepared by VelveZo (FormEDeklaracje): the header, the taxpayer and every position with its value. -->
<xsl:stylesheet version="1.0" xmlns:xsl="http://www.w3.org/1999/XSL/Transform">
  <xsl:output method="html" encoding="UTF-8"/>
  <xsl:template match="/Deklaracja">
    <html>
      <head><title>VAT-7 (13)</title></head>
      <body style="font-family: Arial">
        <h2><xsl:value-of select="Naglowek/KodFormularza"/> (<xsl:value-of select="Naglowek/WariantFormularza"/>)</h2>
        <p>Okres: <xsl:value-of select="Naglowek/Miesiac"/>/<xsl:value-of select="Naglowek/Rok"/>,
           cel złożenia: <xsl:value-of select="Naglowek/CelZlozenia"/>,
           urząd skarbowy: <xsl:value-of select="Naglowek/KodUrzedu"/></p>
        <p>Podatnik: <xsl:value-of select="Podmiot1/PelnaNazwa"/>, NIP <xsl:value-of select="Podmiot1/NIP"/>,
           REGON <xsl:value-of select="Podmiot1/REGON"/></p>
        <table border="1" cellspacing="0" cellpadding="3">
          <tr><th>Pozycja</th><th>Wartość</th></tr>
          <xsl:for-each select="PozycjeSzczegolowe/*">
            <tr>
              <td><xsl:value-of select="name()"/></td>
              <td align="right"><xsl:value-of select="."/></td>
            </tr>
          </xsl:for-each>
        </table>
      </body>
    </html>
  </xsl:template>
</xsl:stylesheet>
