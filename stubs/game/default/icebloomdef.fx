// Stand-in for the game's icebloomdef.fx: sample values, so that the program runs without the game.
//#define LENSFLARE
