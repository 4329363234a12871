// Stand-in for the game's iceshaderdef.fx: sample values, so that the program runs without the game.
//#define DEPTH_OF_FIELD
#define AUTOFOCUS
//#define DOF_HIGH_QUALITY
#define DOF_NORMAL_QUALITY
#define FILMICCURVE
#define BLACKBARS
//#define NormalMB
#define AlternativeMB

float BloomAmountMix = 1.5;
float BlurIntensity = 0.6;
float Saturation = 0.9;
float AddContrast = 0.5;
float AdaptationValue = 1.5;
