e 000 0ye - Vokalo.yyyLa kvina litero de la alfabeto.
elektroencefalografiisto 000 0yelektroencefalografiisto - Kuracisto, kiu registras la elektrajn ondojn de la cerbo.
