planedo 000 0yplanedo - % Ĉiela korpo, kiu rondiras ĉirkaŭ stelo.
ponto P37 2yponto - Konstruaĵo super rivero aŭ vojo, por transiri ĝin.xzPonto de ŝipo.
