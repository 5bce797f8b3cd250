kabo AC2 3ykabo - Pinta terpeco, kiu eniras en la maron.xzLa Kabo de Bona Espero.
kajo 000 0ykajo - Laŭlonga muro ĉe la bordo de rivero aŭ haveno, kie ŝipoj albordiĝas.
kapo 000 0ykapo - La supra parto de la korpo, kie troviĝas la cerbo.
kaŝi 000 0ykaŝi - Meti ion tien, kie neniu ĝin vidas.
katido 000 0ykatido - ¢ Juna kato.
katino 000 0ykatino - ¢ Ina kato.
kato K1T 1ykato - ¢ Malgranda hejma besto, kiu kaptas musojn.yyyMalica homo, kiu gratas.
kaŭĉuko 000 0ykaŭĉuko - Elasta substanco el la suko de kelkaj tropikaj arboj.
kometo 000 0ykometo - % Ĉiela korpo kun brila vosto, kiu rondiras ĉirkaŭ la Suno.
komo 000 0ykomo - Interpunkcia signo, kiu apartigas partojn de frazo.
kromo 000 0ykromo - Kemia elemento: malmola, brila metalo.
