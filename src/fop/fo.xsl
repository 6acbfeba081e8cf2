<?xml version="1.0" encoding="UTF-8"?>
<!-- Print template: lays any report XML the forms write out as a list. First the DECLARHEAD fields,
     then every other leaf element (DECLARBODY, or the whole file for any other root) with its name,
     ROWNUM and value. The build packs this one stylesheet into fop\fo.zip under every template
     name listed in fop\names\*.txt. DejaVu Sans comes from fop\conf\fop.xconf. -->
<xsl:stylesheet version="1.0" xmlns:xsl="http://www.w3.org/1999/XSL/Transform"
                xmlns:fo="http://www.w3.org/1999/XSL/Format">
  <xsl:template match="/">
    <fo:root font-family="DejaVu Sans" font-size="9pt">
      <fo:layout-master-set>
        <fo:simple-page-master master-name="A4" page-width="210mm" page-height="297mm" margin="15mm">
          <fo:region-body/>
        </fo:simple-page-master>
      </fo:layout-master-set>
      <fo:page-sequence master-reference="A4">
        <fo:flow flow-name="xsl-region-body">
          <fo:block font-size="12pt" font-weight="bold" space-after="3mm">
            <xsl:value-of select="concat('Звіт ', /*/DECLARHEAD/C_DOC, /*/DECLARHEAD/C_DOC_SUB, ' ', /*/DECLARHEAD/TIN)"/>
          </fo:block>
          <xsl:if test="/*/DECLARHEAD">
            <fo:block font-weight="bold" space-before="2mm" space-after="1mm">Заголовок</fo:block>
            <xsl:call-template name="list">
              <xsl:with-param name="rows" select="/*/DECLARHEAD//*[not(*)]"/>
            </xsl:call-template>
          </xsl:if>
          <fo:block font-weight="bold" space-before="4mm" space-after="1mm">Дані звіту</fo:block>
          <xsl:call-template name="list">
            <xsl:with-param name="rows" select="//*[not(*)][not(ancestor::DECLARHEAD)]"/>
          </xsl:call-template>
        </fo:flow>
      </fo:page-sequence>
    </fo:root>
  </xsl:template>

  <xsl:template name="list">
    <xsl:param name="rows"/>
    <fo:table table-layout="fixed" width="100%" border="0.5pt solid black">
      <fo:table-column column-width="35%"/>
      <fo:table-column column-width="10%"/>
      <fo:table-column column-width="55%"/>
      <fo:table-header font-weight="bold">
        <fo:table-row>
          <fo:table-cell border="0.5pt solid black" padding="1pt"><fo:block>Поле</fo:block></fo:table-cell>
          <fo:table-cell border="0.5pt solid black" padding="1pt"><fo:block>Рядок</fo:block></fo:table-cell>
          <fo:table-cell border="0.5pt solid black" padding="1pt"><fo:block>Значення</fo:block></fo:table-cell>
        </fo:table-row>
      </fo:table-header>
      <fo:table-body>
        <xsl:for-each select="$rows">
          <fo:table-row>
            <fo:table-cell border="0.5pt solid black" padding="1pt"><fo:block><xsl:value-of select="name()"/></fo:block></fo:table-cell>
            <fo:table-cell border="0.5pt solid black" padding="1pt"><fo:block><xsl:value-of select="@ROWNUM"/></fo:block></fo:table-cell>
            <fo:table-cell border="0.5pt solid black" padding="1pt"><fo:block wrap-option="wrap"><xsl:value-of select="."/></fo:block></fo:table-cell>
          </fo:table-row>
        </xsl:for-each>
        <xsl:if test="not($rows)">
          <fo:table-row>
            <fo:table-cell number-columns-spanned="3" padding="1pt"><fo:block>—</fo:block></fo:table-cell>
          </fo:table-row>
        </xsl:if>
      </fo:table-body>
    </fo:table>
  </xsl:template>
</xsl:stylesheet>
