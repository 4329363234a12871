// Stand-in for the game's icebloom.fx: sample values, so that the program runs without the game.
#define LENSFLARE
