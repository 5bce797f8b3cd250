domego 000 0ydomego - Granda domo.
domo 000 0ydomo - Konstruaĵo, en kiu oni loĝas.xzLi konstruis novan domon.
domo 000 0ydomo - Familio aŭ dinastio.
dormi 000 0ydormi - Ripozi kun fermitaj okuloj kaj sen konscio.
