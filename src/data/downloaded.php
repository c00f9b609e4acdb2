<?xml version="1.0" encoding="utf-8"?>
<krs>
  <kr name="Anna Beispiel" bereich="DJB" />
  <kr name="Bernd Muster" bereich="DJB" />
  <kr name="Claudia Probe" bereich="Südwest" />
  <kr name="Dieter Exempel" bereich="Südwest" />
  <kr name="Eva Platzhalter" bereich="Saarland" />
  <kr name="Frank Vorlage" bereich="Saarland" />
  <kr name="Gisela Entwurf" bereich="Pfalz" />
  <kr name="Heinz Schablone" bereich="Pfalz" />
  <kr name="Ingrid Skizze" bereich="Rheinhessen" />
</krs>
