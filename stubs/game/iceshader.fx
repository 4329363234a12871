// Stand-in for the game's iceshader.fx: sample values, so that the program runs without the game.
#define DEPTH_OF_FIELD
//#define AUTOFOCUS
#define DOF_HIGH_QUALITY
//#define DOF_NORMAL_QUALITY
//#define FILMICCURVE
//#define BLACKBARS
#define NormalMB
//#define AlternativeMB

float BloomAmountMix = 1.0;
float BlurIntensity = 0.4;
float Saturation = 1.1;
float AddContrast = 0.2;
float AdaptationValue = 1.0;
