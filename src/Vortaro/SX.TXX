ŝanĝiĝi 000 0yŝanĝiĝi - Fariĝi alia.xzLa vetero ŝanĝiĝis.
ŝipeto 000 0yŝipeto - Malgranda ŝipo.
ŝipo 000 0yŝipo - Granda veturilo por la maro.xzLa ŝipo velas al la haveno.
