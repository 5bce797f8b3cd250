ĉevalino 000 0yĉevalino - ¢ Ina ĉevalo.
ĉevalo 000 0yĉevalo - ¢ Granda hejma besto, kiun oni rajdas aŭ jungas.xzLa ĉevalo tiras la ĉaron.
ĉielo 000 0yĉielo - % La spaco super la tero, kie videblas la Suno kaj la steloj.yyyLa loĝejo de la dioj.
