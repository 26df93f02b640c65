''' <summary>
''' This is the main form of the game, and the round state lives in its controls. TextBox0 holds the
''' current word, hidden until the round ends. TextBox1 to TextBox15 hold the revealed letters, one
''' per slot. count holds the misses for this round, while wins and losses span rounds.
''' </summary>
Public Class WordGuessingGame

    ' Declare variables
    Public slotCount As Integer
    ''' <summary>
    ''' Holds the misses in the current round. NewGame resets it each round.
    ''' </summary>
    Public count As Integer = 0
    ''' <summary>
    ''' Wins and losses are never reset in this class. They accumulate for as long as the form is
    ''' open.
    ''' </summary>
    Public wins As Integer = 0
    ''' <summary>
    ''' CheckGame raises this in its loss branch and writes it to Label2, and NewGame writes it to
    ''' Label2 again at the start of every round. Like wins, it lives in the form instance, so the
    ''' totals are gone once the form is disposed.
    ''' </summary>
    Public losses As Integer = 0

    ''' <summary>
    ''' This is the word list NewGame draws from, by index. Entries are uppercased after selection,
    ''' so the case used here does not affect play.
    ''' </summary>
    Private Words1() As String = {"", "abandon", "ability", "able", "abortion", "about", "above", "abroad", _
                        "absence", "absolute", "absolutely", "absorb", "abuse", "academic", "accept", "access", _
                        "accident", "accompany", "accomplish", "according", "account", "accurate", "accuse", "achieve", _
                        "achievement", "acid", "acknowledge", "acquire", "across", "act", "action", "active", _
                        "activist", "activity", "actor", "actress", "actual", "actually", "adapt", "addition", _
                        "additional", "address", "adequate", "adjust", "adjustment", "administration", "administrator", "admire", _
                        "admission", "admit", "adolescent", "adopt", "adult", "advance", "advanced", "advantage", _
                        "adventure", "advertising", "advice", "advise", "adviser", "advocate", "affair", "affect", _
                        "afford", "afraid", "African", "African", "American", "after", "afternoon", "again", _
                        "against", "age", "agency", "agenda", "agent", "aggressive", "ago", "agree", _
                        "agreement", "agricultural", "ahead", "aid", "aide", "AIDS", "aim", "air", _
                        "aircraft", "airline", "airport", "album", "alcohol", "alive", "all", "alliance", _
                        "allow", "ally", "almost", "alone", "along", "already", "also", "alter", _
                        "alternative", "although", "always", "amazing", "american", "among", "amount", "analysis", _
                        "analyst", "analyse", "ancient", "and", "anger", "angle", "angry", "animal", _
                        "anniversary", "announce", "annual", "another", "answer", "anticipate", "anxiety", "any", _
                        "anybody", "anymore", "anyone", "anything", "anyway", "anywhere", "apart", "apartment", _
                        "apparent", "apparently", "appeal", "appear", "appearance", "apple", "application", "apply", _
                        "appoint", "appointment", "appreciate", "approach", "appropriate", "approval", "approve", "approximately", _
                        "arab", "architect", "area", "argue", "argument", "arise", "arm", "armed", _
                        "army", "around", "arrange", "arrangement", "arrest", "arrival", "arrive", "art", _
                        "article", "artist", "artistic", "Asian", "aside", "ask", "asleep", "aspect", _
                        "assault", "assert", "assess", "assessment", "asset", "assign", "assignment", "assist", _
                        "assistance", "assistant", "associate", "association", "assume", "assumption", "assure", "athlete", _
                        "athletic", "atmosphere", "attach", "attack", "attempt", "attend", "attention", "attitude", _
                        "attorney", "attract", "attractive", "attribute", "audience", "author", "authority", "auto", _
                        "available", "average", "avoid", "award", "aware", "awareness", "away", "awful", _
                        "baby", "back", "background", "bad", "badly", "bag", "bake", "balance", _
                        "ball", "ban", "band", "bank", "bar", "barely", "barrel", "barrier", _
                        "base", "baseball", "basic", "basically", "basis", "basket", "basketball", "bathroom", _
                        "battery", "battle", "beach", "bean", "bear", "beat", "beautiful", "beauty", _
                        "because", "become", "bed", "bedroom", "beer", "before", "begin", "beginning", _
                        "behaviour", "behind", "being", "belief", "believe", "bell", "belong", "below", _
                        "belt", "bench", "bend", "beneath", "benefit", "beside", "besides", "best", _
                        "bet", "better", "between", "beyond", "Bible", "big", "bike", "bill", _
                        "billion", "bind", "biological", "bird", "birth", "birthday", "bit", "bite", _
                        "black", "blade", "blame", "blanket", "blind", "block", "blood", "blow", _
                        "blue", "board", "boat", "body", "bomb", "bombing", "bond", "bone", _
                        "book", "boom", "boot", "border", "born", "borrow", "boss", "both", _
                        "bother", "bottle", "bottom", "boundary", "bowl", "box", "boy", "boyfriend", _
                        "brain", "branch", "brand", "bread", "break", "breakfast", "breast", "breath", _
                        "breathe", "brick", "bridge", "brief", "briefly", "bright", "brilliant", "bring", _
                        "British", "broad", "broken", "brother", "brown", "brush", "buck", "budget", _
                        "build", "building", "bullet", "bunch", "burden", "burn", "bury", "bus", _
                        "business", "busy", "but", "butter", "button", "buy", "buyer", "cabin", _
                        "cabinet", "cable", "cake", "calculate", "call", "camera", "camp", "campaign", _
                        "campus", "can", "Canadian", "cancer", "candidate", "cap", "capability", "capable", _
                        "capacity", "capital", "captain", "capture", "car", "carbon", "card", "care", _
                        "career", "careful", "carefully", "carrier", "carry", "case", "cash", "cast", _
                        "cat", "catch", "category", "Catholic", "cause", "ceiling", "celebrate", "celebration", _
                        "celebrity", "cell", "centre", "central", "century", "ceremony", "certain", "certainly", _
                        "chain", "chair", "chairman", "challenge", "chamber", "champion", "championship", "chance", _
                        "change", "changing", "channel", "chapter", "character", "characteristic", "characterize", "charge", _
                        "charity", "chart", "chase", "cheap", "check", "cheek", "cheese", "chef", _
                        "chemical", "chest", "chicken", "chief", "child", "childhood", "Chinese", "chip", _
                        "chocolate", "choice", "cholesterol", "choose", "Christian", "Christmas", "church", "cigarette", _
                        "circle", "circumstance", "cite", "citizen", "city", "civil", "civilian", "claim", _
                        "class", "classic", "classroom", "clean", "clear", "clearly", "client", "climate", _
                        "climb", "clinic", "clinical", "clock", "close", "closely", "closer", "clothes", _
                        "clothing", "cloud", "club", "clue", "cluster", "coach", "coal", "coalition", _
                        "coast", "coat", "code", "coffee", "cognitive", "cold", "collapse", "colleague", _
                        "collect", "collection", "collective", "college", "colonial", "colour", "column", "combination", _
                        "combine", "come", "comedy", "comfort", "comfortable", "command", "commander", "comment", _
                        "commercial", "commission", "commit", "commitment", "committee", "common", "communicate", "communication", _
                        "community", "company", "compare", "comparison", "compete", "competition", "competitive", "competitor", _
                        "complain", "complaint", "complete", "completely", "complex", "complicated", "component", "compose", _
                        "composition", "comprehensive", "computer", "concentrate", "concentration", "concept", "concern", "concerned", _
                        "concert", "conclude", "conclusion", "concrete", "condition", "conduct", "conference", "confidence", _
                        "confident", "confirm", "conflict", "confront", "confusion", "Congress", "congressional", "connect", _
                        "connection", "consciousness", "consensus", "consequence", "conservative", "consider", "considerable", "consideration", _
                        "consist", "consistent", "constant", "constantly", "constitute", "constitutional", "construct", "construction", _
                        "consultant", "consume", "consumer", "consumption", "contact", "contain", "container", "contemporary", _
                        "content", "contest", "context", "continue", "continued", "contract", "contrast", "contribute", _
                        "contribution", "control", "controversial", "controversy", "convention", "conventional", "conversation", "convert", _
                        "conviction", "convince", "cook", "cookie", "cooking", "cool", "cooperation", "cop", _
                        "cope", "copy", "core", "corn", "corner", "corporate", "corporation", "correct", _
                        "correspondent", "cost", "cotton", "couch", "could", "council", "counsellor", "count", _
                        "counter", "country", "county", "couple", "courage", "course", "court", "cousin", _
                        "cover", "coverage", "cow", "crack", "craft", "crash", "crazy", "cream", _
                        "create", "creation", "creative", "creature", "credit", "crew", "crime", "criminal", _
                        "crisis", "criteria", "critic", "critical", "criticism", "criticize", "crop", "cross", _
                        "crowd", "crucial", "cry", "cultural", "culture", "cup", "curious", "current", _
                        "currently", "curriculum", "custom", "customer", "cut", "cycle", "dad", "daily", _
                        "damage", "dance", "danger", "dangerous", "dare", "dark", "darkness", "data", _
                        "date", "daughter", "day", "dead", "deal", "dealer", "dear", "death", _
                        "debate", "debt", "decade", "decide", "decision", "deck", "declare", "decline", _
                        "decrease", "deep", "deeply", "deer", "defeat", "defend", "defendant", "defence", _
                        "defensive", "deficit", "define", "definitely", "definition", "degree", "delay", "deliver", _
                        "delivery", "demand", "democracy", "Democrat", "democratic", "demonstrate", "demonstration", "deny", _
                        "department", "depend", "dependent", "depending", "depict", "depression", "depth", "deputy", _
                        "derive", "describe", "description", "desert", "deserve", "design", "designer", "desire", _
                        "desk", "desperate", "despite", "destroy", "destruction", "detail", "detailed", "detect", _
                        "determine", "develop", "developing", "development", "device", "devote", "dialogue", "die", _
                        "diet", "differ", "difference", "different", "differently", "difficult", "difficulty", "dig", _
                        "digital", "dimension", "dining", "dinner", "direct", "direction", "directly", "director", _
                        "dirt", "dirty", "disability", "disagree", "disappear", "disaster", "discipline", "discourse", _
                        "discover", "discovery", "discrimination", "discuss", "discussion", "disease", "dish", "dismiss", _
                        "disorder", "display", "dispute", "distance", "distant", "distinct", "distinction", "distinguish", _
                        "distribute", "distribution", "district", "diverse", "diversity", "divide", "division", "divorce", _
                        "doctor", "document", "dog", "domestic", "dominant", "dominate", "door", "double", _
                        "doubt", "down", "downtown", "dozen", "draft", "drag", "drama", "dramatic", _
                        "dramatically", "draw", "drawing", "dream", "dress", "drink", "drive", "driver", _
                        "drop", "drug", "dry", "due", "during", "dust", "duty", "each", _
                        "eager", "ear", "early", "earn", "earnings", "earth", "ease", "easily", _
                        "east", "eastern", "easy", "eat", "economic", "economics", "economist", "economy", _
                        "edge", "edition", "editor", "educate", "education", "educational", "educator", "effect", _
                        "effective", "effectively", "efficiency", "efficient", "effort", "egg", "eight", "either", _
                        "elderly", "elect", "election", "electric", "electricity", "electronic", "element", "elementary", _
                        "eliminate", "elite", "else", "elsewhere", "email", "embrace", "emerge", "emergency", _
                        "emission", "emotion", "emotional", "emphasis", "emphasize", "employ", "employee", "employer", _
                        "employment", "empty", "enable", "encounter", "encourage", "end", "enemy", "energy", _
                        "enforcement", "engage", "engine", "engineer", "engineering", "English", "enhance", "enjoy", _
                        "enormous", "enough", "ensure", "enter", "enterprise", "entertainment", "entire", "entirely", _
                        "entrance", "entry", "environment", "environmental", "episode", "equal", "equally", "equipment", _
                        "era", "error", "escape", "especially", "essay", "essential", "essentially", "establish", _
                        "establishment", "estate", "estimate", "etc", "ethics", "ethnic", "European", "evaluate", _
                        "evaluation", "even", "evening", "event", "eventually", "ever", "every", "everybody", _
                        "everyday", "everyone", "everything", "everywhere", "evidence", "evolution", "evolve", "exact", _
                        "exactly", "examination", "examine", "example", "exceed", "excellent", "except", "exception", _
                        "exchange", "exciting", "executive", "exercise", "exhibit", "exhibition", "exist", "existence", _
                        "existing", "expand", "expansion", "expect", "expectation", "expense", "expensive", "experience", _
                        "experiment", "expert", "explain", "explanation", "explode", "explore", "explosion", "expose", _
                        "exposure", "express", "expression", "extend", "extension", "extensive", "extent", "external", _
                        "extra", "extraordinary", "extreme", "extremely", "eye", "fabric", "face", "facility", _
                        "fact", "factor", "factory", "faculty", "fade", "fail", "failure", "fair", _
                        "fairly", "faith", "fall", "false", "familiar", "family", "famous", "fan", _
                        "fantasy", "far", "farm", "farmer", "fashion", "fast", "fat", "fate", _
                        "father", "fault", "favour", "favourite", "fear", "feature", "federal", "fee", _
                        "feed", "feel", "feeling", "fellow", "female", "fence", "few", "fewer", _
                        "fibber", "fiction", "field", "fifteen", "fifth", "fifty", "fight", "fighter", _
                        "fighting", "figure", "file", "fill", "film", "final", "finally", "finance", _
                        "financial", "find", "finding", "fine", "finger", "finish", "fire", "firm", _
                        "first", "fish", "fishing", "fit", "fitness", "five", "fix", "flag", _
                        "flame", "flat", "flavour", "flee", "flesh", "flight", "float", "floor", _
                        "flow", "flower", "fly", "focus", "folk", "follow", "following", "food", _
                        "foot", "football", "for", "force", "foreign", "forest", "forever", "forget", _
                        "form", "formal", "formation", "former", "formula", "forth", "fortune", "forward", _
                        "found", "foundation", "founder", "four", "fourth", "frame", "framework", "free", _
                        "freedom", "freeze", "French", "frequency", "frequent", "frequently", "fresh", "friend", _
                        "friendly", "friendship", "from", "front", "fruit", "frustration", "fuel", "full", _
                        "fully", "fun", "function", "fund", "fundamental", "funding", "funeral", "funny", _
                        "furniture", "furthermore", "future", "gain", "galaxy", "gallery", "game", "gang", _
                        "gap", "garage", "garden", "garlic", "gas", "gate", "gather", "gay", _
                        "gaze", "gear", "gender", "gene", "general", "generally", "generate", "generation", _
                        "genetic", "gentleman", "gently", "German", "gesture", "get", "ghost", "giant", _
                        "gift", "gifted", "girl", "girlfriend", "give", "given", "glad", "glance", _
                        "glass", "global", "glove", "goal", "God", "gold", "golden", "golf", _
                        "good", "government", "governor", "grab", "grade", "gradually", "graduate", "grain", _
                        "grand", "grandfather", "grandmother", "grant", "grass", "grave", "grey", "great", _
                        "greatest", "green", "grocery", "ground", "group", "grow", "growing", "growth", _
                        "guarantee", "guard", "guess", "guest", "guide", "guideline", "guilty", "gun", _
                        "guy", "habit", "habitat", "hair", "half", "hall", "hand", "handful", _
                        "handle", "hang", "happen", "happy", "hard", "hardly", "hat", "hate", _
                        "have", "head", "headline", "headquarters", "health", "healthy", "hear", "hearing", _
                        "heart", "heat", "heaven", "heavily", "heavy", "heel", "height", "helicopter", _
                        "hell", "hello", "help", "helpful", "her", "here", "heritage", "hero", _
                        "herself", "hey", "hide", "high", "highlight", "highly", "highway", "hill", _
                        "him", "himself", "hip", "hire", "his", "historian", "historic", "historical", _
                        "history", "hit", "hold", "hole", "holiday", "holy", "home", "homeless", _
                        "honest", "honey", "honour", "hope", "horizon", "horror", "horse", "hospital", _
                        "host", "hot", "hotel", "hour", "house", "household", "housing", "how", _
                        "however", "huge", "human", "humour", "hundred", "hungry", "hunter", "hunting", _
                        "hurt", "husband", "hypothesis", "ice", "idea", "ideal", "identification", "identify", _
                        "identity", "ignore", "ill", "illegal", "illness", "illustrate", "image", "imagination", _
                        "imagine", "immediate", "immediately", "immigrant", "immigration", "impact", "implement", "implication", _
                        "imply", "importance", "important", "impose", "impossible", "impress", "impression", "impressive", _
                        "improve", "improvement", "incentive", "incident", "include", "including", "income", "incorporate", _
                        "increase", "increased", "increasing", "increasingly", "incredible", "indeed", "independence", "independent", _
                        "index", "Indian", "indicate", "indication", "individual", "industrial", "industry", "infant", _
                        "infection", "inflation", "influence", "inform", "information", "ingredient", "initial", "initially", _
                        "initiative", "injury", "inner", "innocent", "inquiry", "inside", "insight", "insist", _
                        "inspire", "install", "instance", "instead", "institution", "institutional", "instruction", "instructor", _
                        "instrument", "insurance", "intellectual", "intelligence", "intend", "intense", "intensity", "intention", _
                        "interaction", "interest", "interested", "interesting", "internal", "international", "Internet", "interpret", _
                        "interpretation", "intervention", "interview", "into", "introduce", "introduction", "invasion", "invest", _
                        "investigate", "investigation", "investigator", "investment", "investor", "invite", "involve", "involved", _
                        "involvement", "Iraqi", "Irish", "iron", "Islamic", "island", "Israeli", "issue", _
                        "it", "Italian", "item", "its", "itself", "jacket", "jail", "Japanese", _
                        "jet", "Jew", "Jewish", "job", "join", "joint", "joke", "journal", _
                        "journalist", "journey", "joy", "judge", "judgment", "juice", "jump", "junior", _
                        "jury", "just", "justice", "justify", "keep", "key", "kick", "kid", _
                        "kill", "killer", "killing", "kind", "king", "kiss", "kitchen", "knee", _
                        "knife", "knock", "know", "knowledge", "lab", "label", "labour", "laboratory", _
                        "lack", "lady", "lake", "land", "landscape", "language", "lap", "large", _
                        "largely", "last", "late", "later", "Latin", "latter", "laugh", "launch", _
                        "law", "lawn", "lawsuit", "lawyer", "lay", "layer", "lead", "leader", _
                        "leadership", "leading", "leaf", "league", "lean", "learn", "learning", "least", _
                        "leather", "leave", "left", "leg", "legacy", "legal", "legend", "legislation", _
                        "legitimate", "lemon", "length", "less", "lesson", "let", "letter", "level", _
                        "liberal", "library", "license", "lie", "life", "lifestyle", "lifetime", "lift", _
                        "light", "like", "likely", "limit", "limitation", "limited", "line", "link", _
                        "lip", "list", "listen", "literally", "literary", "literature", "little", "live", _
                        "living", "load", "loan", "local", "locate", "location", "lock", "long", _
                        "long-term", "look", "loose", "lose", "loss", "lost", "lot", "lots", _
                        "loud", "love", "lovely", "lover", "low", "lower", "luck", "lucky", _
                        "lunch", "lung", "machine", "mad", "magazine", "mail", "main", "mainly", _
                        "maintain", "maintenance", "major", "majority", "make", "maker", "makeup", "male", _
                        "mall", "man", "manage", "management", "manager", "manner", "manufacturer", "manufacturing", _
                        "many", "map", "margin", "mark", "market", "marketing", "marriage", "married", _
                        "marry", "mask", "mass", "massive", "master", "match", "material", "math", _
                        "matter", "may", "maybe", "mayor", "meal", "mean", "meaning", "meanwhile", _
                        "measure", "measurement", "meat", "mechanism", "media", "medical", "medication", "medicine", _
                        "medium", "meet", "meeting", "member", "membership", "memory", "mental", "mention", _
                        "menu", "mere", "merely", "mess", "message", "metal", "meter", "method", _
                        "Mexican", "middle", "might", "military", "milk", "million", "mind", "mine", _
                        "minister", "minor", "minority", "minute", "miracle", "mirror", "miss", "missile", _
                        "mission", "mistake", "mix", "mixture", "mm-hmm", "mode", "model", "moderate", _
                        "modern", "modest", "mom", "moment", "money", "monitor", "month", "mood", _
                        "moon", "moral", "more", "moreover", "morning", "mortgage", "most", "mostly", _
                        "mother", "motion", "motivation", "motor", "mount", "mountain", "mouse", "mouth", _
                        "move", "movement", "movie", "much", "multiple", "murder", "muscle", "museum", _
                        "music", "musical", "musician", "Muslim", "must", "mutual", "myself", "mystery", _
                        "myth", "naked", "name", "narrative", "narrow", "nation", "national", "native", _
                        "natural", "naturally", "nature", "near", "nearby", "nearly", "necessarily", "necessary", _
                        "neck", "need", "negative", "negotiate", "negotiation", "neighbour", "neighbourhood", "neither", _
                        "nerve", "nervous", "net", "network", "never", "nevertheless", "new", "newly", _
                        "news", "newspaper", "next", "nice", "night", "nine", "nobody", "nod", _
                        "noise", "nomination", "none", "nonetheless", "nor", "normal", "normally", "north", _
                        "northern", "nose", "not", "note", "nothing", "notice", "notion", "novel", _
                        "now", "nowhere", "nuclear", "number", "numerous", "nurse", "nut", "object", _
                        "objective", "obligation", "observation", "observe", "observer", "obtain", "obvious", "obviously", _
                        "occasion", "occasionally", "occupation", "occupy", "occur", "ocean", "odd", "odds", _
                        "off", "offense", "offensive", "offer", "office", "officer", "official", "often", _
                        "oil", "okay", "old", "Olympic", "once", "one", "ongoing", "onion", _
                        "online", "only", "onto", "open", "opening", "operate", "operating", "operation", _
                        "operator", "opinion", "opponent", "opportunity", "oppose", "opposite", "opposition", "option", _
                        "orange", "order", "ordinary", "organic", "organization", "organize", "orientation", "origin", _
                        "original", "originally", "other", "others", "otherwise", "ought", "our", "ourselves", _
                        "out", "outcome", "outside", "oven", "over", "overall", "overcome", "overlook", _
                        "owe", "own", "owner", "pace", "pack", "package", "page", "pain", _
                        "painful", "paint", "painter", "painting", "pair", "pale", "Palestinian", "palm", _
                        "pan", "panel", "pant", "paper", "parent", "park", "parking", "part", _
                        "participant", "participate", "participation", "particular", "particularly", "partly", "partner", "partnership", _
                        "party", "pass", "passage", "passenger", "passion", "past", "patch", "path", _
                        "patient", "pattern", "pause", "pay", "payment", "peace", "peak", "peer", _
                        "penalty", "people", "pepper", "per", "perceive", "percentage", "perception", "perfect", _
                        "perfectly", "perform", "performance", "perhaps", "period", "permanent", "permission", "permit", _
                        "person", "personal", "personality", "personally", "personnel", "perspective", "persuade", "pet", _
                        "phase", "phenomenon", "philosophy", "phone", "photo", "photograph", "photographer", "phrase", _
                        "physical", "physically", "physician", "piano", "pick", "picture", "pie", "piece", _
                        "pile", "pilot", "pine", "pink", "pipe", "pitch", "place", "plan", _
                        "plane", "planet", "planning", "plant", "plastic", "plate", "platform", "play", _
                        "player", "please", "pleasure", "plenty", "plot", "plus", "pocket", "poem", _
                        "poet", "poetry", "point", "pole", "police", "policy", "political", "politically", _
                        "politician", "politics", "poll", "pollution", "pool", "poor", "pop", "popular", _
                        "population", "porch", "port", "portion", "portrait", "portray", "pose", "position", _
                        "positive", "possess", "possibility", "possible", "possibly", "post", "pot", "potato", _
                        "potential", "potentially", "pound", "pour", "poverty", "powder", "power", "powerful", _
                        "practical", "practice", "pray", "prayer", "precisely", "predict", "prefer", "preference", _
                        "pregnancy", "pregnant", "preparation", "prepare", "prescription", "presence", "present", "presentation", _
                        "preserve", "president", "presidential", "press", "pressure", "pretend", "pretty", "prevent", _
                        "previous", "previously", "price", "pride", "priest", "primarily", "primary", "prime", _
                        "principal", "principle", "print", "prior", "priority", "prison", "prisoner", "privacy", _
                        "private", "probably", "problem", "procedure", "proceed", "process", "produce", "producer", _
                        "product", "production", "profession", "professional", "professor", "profile", "profit", "program", _
                        "progress", "project", "prominent", "promise", "promote", "prompt", "proof", "proper", _
                        "properly", "property", "proportion", "proposal", "propose", "proposed", "prosecutor", "prospect", _
                        "protect", "protection", "protein", "protest", "proud", "prove", "provide", "provider", _
                        "province", "provision", "psychological", "psychologist", "psychology", "public", "publication", "publicly", _
                        "publish", "publisher", "pull", "punishment", "purchase", "pure", "purpose", "pursue", _
                        "push", "put", "qualify", "quality", "quarter", "quarterback", "question", "quick", _
                        "quickly", "quiet", "quietly", "quit", "quite", "quote", "race", "racial", _
                        "radical", "radio", "rail", "rain", "raise", "range", "rank", "rapid", _
                        "rapidly", "rare", "rarely", "rate", "rather", "rating", "ratio", "raw", _
                        "reach", "react", "reaction", "read", "reader", "reading", "ready", "real", _
                        "reality", "realize", "really", "reason", "reasonable", "recall", "receive", "recent", _
                        "recently", "recipe", "recognition", "recognize", "recommend", "recommendation", "record", "recording", _
                        "recover", "recovery", "recruit", "red", "reduce", "reduction", "refer", "reference", _
                        "reflect", "reflection", "reform", "refugee", "refuse", "regard", "regarding", "regardless", _
                        "regime", "region", "regional", "register", "regular", "regularly", "regulate", "regulation", _
                        "reinforce", "reject", "relate", "relation", "relationship", "relative", "relatively", "relax", _
                        "release", "relevant", "relief", "religion", "religious", "rely", "remain", "remaining", _
                        "remarkable", "remember", "remind", "remote", "remove", "repeat", "repeatedly", "replace", _
                        "reply", "report", "reporter", "represent", "representation", "representative", "Republican", "reputation", _
                        "request", "require", "requirement", "research", "researcher", "resemble", "reservation", "resident", _
                        "resist", "resistance", "resolution", "resolve", "resort", "resource", "respect", "respond", _
                        "respondent", "response", "responsibility", "responsible", "rest", "restaurant", "restore", "restriction", _
                        "result", "retain", "retire", "retirement", "return", "reveal", "revenue", "review", _
                        "revolution", "rhythm", "rice", "rich", "rid", "ride", "rifle", "right", _
                        "ring", "rise", "risk", "river", "road", "rock", "role", "roll", _
                        "romantic", "roof", "room", "root", "rope", "rose", "rough", "roughly", _
                        "round", "route", "routine", "row", "rub", "rule", "run", "running", _
                        "rural", "rush", "Russian", "sacred", "sad", "safe", "safety", "sake", _
                        "salad", "salary", "sale", "sales", "salt", "same", "sample", "sanction", _
                        "sand", "satellite", "satisfaction", "satisfy", "sauce", "save", "saving", "say", _
                        "scale", "scandal", "scared", "scenario", "scene", "schedule", "scheme", "scholar", _
                        "scholarship", "school", "science", "scientific", "scientist", "scope", "score", "scream", _
                        "screen", "script", "sea", "search", "season", "seat", "second", "secret", _
                        "secretary", "section", "sector", "secure", "security", "see", "seed", "seek", _
                        "seem", "segment", "seize", "select", "selection", "self", "sell", "Senate", _
                        "senator", "send", "senior", "sense", "sensitive", "sentence", "separate", "sequence", _
                        "series", "serious", "seriously", "serve", "service", "session", "set", "setting", _
                        "settle", "settlement", "seven", "several", "severe", "sex", "sexual", "shade", _
                        "shadow", "shake", "shall", "shape", "share", "sharp", "she", "sheet", _
                        "shelf", "shell", "shelter", "shift", "shine", "ship", "shirt", "shit", _
                        "shock", "shoe", "shoot", "shooting", "shop", "shopping", "shore", "short", _
                        "shortly", "shot", "should", "shoulder", "shout", "show", "shower", "shrug", _
                        "shut", "sick", "side", "sigh", "sight", "sign", "signal", "significance", _
                        "significant", "significantly", "silence", "silent", "silver", "similar", "similarly", "simple", _
                        "simply", "sin", "since", "sing", "singer", "single", "sink", "sir", _
                        "sister", "sit", "site", "situation", "six", "size", "ski", "skill", _
                        "skin", "sky", "slave", "sleep", "slice", "slide", "slight", "slightly", _
                        "slip", "slow", "slowly", "small", "smart", "smell", "smile", "smoke", _
                        "smooth", "snap", "snow", "soccer", "social", "society", "soft", "software", _
                        "soil", "solar", "soldier", "solid", "solution", "solve", "some", "somebody", _
                        "somehow", "someone", "something", "sometimes", "somewhat", "somewhere", "son", "song", _
                        "soon", "sophisticated", "sorry", "sort", "soul", "sound", "soup", "source", _
                        "south", "southern", "Soviet", "space", "Spanish", "speak", "speaker", "special", _
                        "specialist", "species", "specific", "specifically", "speech", "speed", "spend", "spending", _
                        "spin", "spirit", "spiritual", "split", "spokesman", "sport", "spot", "spread", _
                        "spring", "square", "squeeze", "stability", "stable", "staff", "stage", "stair", _
                        "stake", "stand", "standard", "standing", "star", "stare", "start", "state", _
                        "statement", "station", "statistics", "status", "stay", "steady", "steal", "steel", _
                        "step", "stick", "still", "stir", "stock", "stomach", "stone", "stop", _
                        "storage", "store", "storm", "story", "straight", "strange", "stranger", "strategic", _
                        "strategy", "stream", "street", "strength", "strengthen", "stress", "stretch", "strike", _
                        "string", "strip", "stroke", "strong", "strongly", "structure", "struggle", "student", _
                        "studio", "study", "stuff", "stupid", "style", "subject", "submit", "subsequent", _
                        "substance", "substantial", "succeed", "success", "successful", "successfully", "such", "sudden", _
                        "suddenly", "sue", "suffer", "sufficient", "sugar", "suggest", "suggestion", "suicide", _
                        "suit", "summer", "summit", "sun", "super", "supply", "support", "supporter", _
                        "suppose", "supposed", "Supreme", "sure", "surely", "surface", "surgery", "surprise", _
                        "surprised", "surprising", "surprisingly", "surround", "survey", "survival", "survive", "survivor", _
                        "suspect", "sustain", "swear", "sweep", "sweet", "swim", "swing", "switch", _
                        "symbol", "symptom", "system", "table", "tablespoon", "tactic", "tail", "take", _
                        "tale", "talent", "talk", "tall", "tank", "tap", "tape", "target", _
                        "task", "taste", "tax", "taxpayer", "tea", "teach", "teacher", "teaching", _
                        "team", "tear", "teaspoon", "technical", "technique", "technology", "teen", "teenager", _
                        "telephone", "telescope", "television", "tell", "temperature", "temporary", "ten", "tend", _
                        "tendency", "tennis", "tension", "tent", "term", "terms", "terrible", "territory", _
                        "terror", "terrorism", "terrorist", "test", "testify", "testimony", "testing", "text", _
                        "than", "thank", "thanks", "that", "the", "theatre", "their", "them", _
                        "theme", "themselves", "then", "theory", "therapy", "there", "therefore", "these", _
                        "they", "thick", "thin", "thing", "think", "thinking", "third", "thirty", _
                        "this", "those", "though", "thought", "thousand", "threat", "threaten", "three", _
                        "throat", "through", "throughout", "throw", "thus", "ticket", "tie", "tight", _
                        "time", "tiny", "tip", "tire", "tired", "tissue", "title", "tobacco", _
                        "today", "toe", "together", "tomato", "tomorrow", "tone", "tongue", "tonight", _
                        "too", "tool", "tooth", "top", "topic", "toss", "total", "totally", _
                        "touch", "tough", "tour", "tourist", "tournament", "toward", "towards", "tower", _
                        "town", "toy", "trace", "track", "trade", "tradition", "traditional", "traffic", _
                        "tragedy", "trail", "train", "training", "transfer", "transform", "transformation", "transition", _
                        "translate", "transportation", "travel", "treat", "treatment", "treaty", "tree", "tremendous", _
                        "trend", "trial", "tribe", "trick", "trip", "troop", "trouble", "truck", _
                        "true", "truly", "trust", "truth", "try", "tube", "tunnel", "turn", _
                        "twelve", "twenty", "twice", "twin", "two", "type", "typical", "typically", _
                        "ugly", "ultimate", "ultimately", "unable", "uncle", "under", "undergo", "understand", _
                        "understanding", "unfortunately", "uniform", "union", "unique", "unit", "United", "universal", _
                        "universe", "university", "unknown", "unless", "unlike", "unlikely", "until", "unusual", _
                        "upon", "upper", "urban", "urge", "use", "used", "useful", "user", _
                        "usual", "usually", "utility", "vacation", "valley", "valuable", "value", "variable", _
                        "variation", "variety", "various", "vary", "vast", "vegetable", "vehicle", "venture", _
                        "version", "versus", "very", "vessel", "veteran", "via", "victim", "victory", _
                        "video", "view", "viewer", "village", "violate", "violation", "violence", "violent", _
                        "virtually", "virtue", "virus", "visible", "vision", "visit", "visitor", "visual", _
                        "vital", "voice", "volume", "volunteer", "vote", "voter", "vulnerable", "wage", _
                        "wait", "wake", "walk", "wall", "wander", "want", "war", "warm", _
                        "warn", "warning", "wash", "waste", "watch", "water", "wave", "way", _
                        "weak", "wealth", "wealthy", "weapon", "wear", "weather", "wedding", "week", _
                        "weekend", "weekly", "weigh", "weight", "welcome", "welfare", "well", "west", _
                        "western", "wet", "what", "whatever", "wheel", "when", "whenever", "where", _
                        "whereas", "whether", "which", "while", "whisper", "white", "who", "whole", _
                        "whom", "whose", "why", "wide", "widely", "widespread", "wife", "wild", _
                        "will", "willing", "win", "wind", "window", "wine", "wing", "winner", _
                        "winter", "wipe", "wire", "wisdom", "wise", "wish", "with", "withdraw", _
                        "within", "without", "witness", "woman", "wonder", "wonderful", "wood", "wooden", _
                        "word", "work", "worker", "working", "works", "workshop", "world", "worried", _
                        "worry", "worth", "would", "wound", "wrap", "write", "writer", "writing", _
                        "wrong", "yard", "yeah", "year", "yell", "yellow", "yes", "yesterday", _
                        "yet", "yield", "you", "young", "your", "yours", "yourself", "youth", _
                        "zone"}

    ''' <summary>
    ''' Runs once, before the form is first shown. Focus is set to Button0 before NewGame runs, and
    ''' NewGame never changes ActiveControl, so the first round opens with New Game focused rather
    ''' than a letter key.
    ''' </summary>
    Private Sub WordGuessingGame_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Activate Form
        Me.ActiveControl = Button0
        ' The first round must start on load, because until NewGame runs the slots show the
        ' designer's "-" and the labels show their own names.
        NewGame()
    End Sub

    ''' <summary>
    ''' Starts a round. The order matters: the word is stored and uppercased in TextBox0 before
    ''' SetTexBox, which reads its length to decide how many slots to show.
    ''' </summary>
    Private Sub NewGame()
        ' Random Number Generator
        Dim a As Long
        ' A new Random is built on every call. Some list entries are the same word once
        ' uppercased, such as the two "African" entries, or "American" and "american". Those words
        ' are therefore drawn about twice as often as a word that appears once.
        Dim r As New Random
        ' Random.Next excludes its upper bound, so a runs from 1 to the last index of Words1 and
        ' index 0 is never drawn.
        a = r.Next(1, Words1.Length)

        ' Every new round resets the keyboard to the QWERTY layout, whichever layout was last
        ' chosen from the menu.
        KeyB2()
        ' Generate the word to be guessed
        TextBox0.Text = Words1(a)

        ' Make Word to Be guessed Capital
        TextBox0.Text = UCase(TextBox0.Text)

        ' Set text box for the number of letters in the word to be guessed
        SetTexBox()

        ' Reset all text boxes to contain nothing
        For i As Integer = 1 To 15
            ' Each slot is looked up by its Name in the form's own Controls collection, so a slot
            ' that is renamed or moved into a panel comes back as Nothing and the assignment below
            ' throws. Clearing to "" matters because CheckGame treats an empty slot as an
            ' unguessed letter. The designer's "-" would otherwise count as already revealed.
            ' A hyphen in the word has no key, so its slot shows it from the start.
            Dim txt As TextBox = CType(Me.Controls("TextBox" & i), TextBox)
            ' Mid counts from 1 and returns "" once i passes the end of the word. For "LONG-TERM"
            ' (9 characters), slot 5 gets "-", the other slots up to 9 get "", and slots 10 to 15
            ' get "". Slots beyond the word are therefore empty as well as hidden, which keeps
            ' them consistent with CheckGame's rule that "" means unguessed.
            txt.Text = If(Mid(TextBox0.Text, i, 1) = "-", "-", "")
        Next

        ' Reset Counter back to 0
        count = 0

        ' Update Wins Textbox
        Label1.Text = "Wins: " & wins

        ' Update Losses Textbox
        Label2.Text = "Losses: " & losses

        'Clear result message
        Label3.Text = ""

        'Re-activate key board 
        For Each ctrl As Control In Me.Controls
            ' Only buttons whose Name starts with "bt" are letter keys. StartsWith is
            ' case-sensitive, so "Button0" does not match and New Game stays enabled. Any button
            ' added later with a "bt" name would be switched on and off with the keyboard.
            If TypeOf ctrl Is Button AndAlso ctrl.Name.StartsWith("bt") Then
                ' GuessLetter disables each key as it is pressed, and DisableLetters disables all
                ' of them when a round ends. This loop turns every key back on, so the new round
                ' starts with all 26 letters available, whatever happened in the previous one.
                ctrl.Enabled = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Hides the word revealed at the end of the last round and clears the miss label, which
    ''' NewGame leaves untouched.
    ''' </summary>
    Private Sub Button0_Click(sender As System.Object, e As System.EventArgs) Handles Button0.Click
        'Hide the word and reset Label Tries
        'Reset Key Board
        TextBox0.Visible = False
        ' GuessLetter sets Label4 on every guess, but NewGame never touches it. Clearing it here
        ' stops the last round's "Incorrect Tries" text from showing until the first guess of the
        ' new round.
        Label4.Text = ""
        ' TextBox0 stays hidden for the whole round that starts here, because CheckGame is the
        ' only place that shows it. Pressing New Game in the middle of a round drops that round
        ' without adding a loss, since losses rise only inside CheckGame.
        NewGame()
    End Sub

    ''' <summary>
    ''' letter is expected to be one uppercase character, and btn is the key that sent it.
    ''' </summary>
    Private Sub GuessLetter(ByVal letter As String, ByVal btn As Button)

        ' A disabled button means the letter was already tried or the round is over. Leaving here
        ' keeps a letter from being counted twice.
        If btn.Enabled = False Then
            ' Leaving here leaves count, the slots and Label4 exactly as they were, and CheckGame
            ' is not run again for this click.
            Exit Sub
        Else
            ' The button is disabled before the word is checked, so a second click on the same
            ' letter cannot reach the counting code.
            btn.Enabled = False

            ' The word is uppercased again here, and the letter comes from btn.Text.ToUpper, so
            ' matching does not depend on the case used in the list or on the captions.
            Dim word As String = TextBox0.Text.ToUpper

            ' Does the word contain the letter??
            ' OK -->> Show it
            ' NOT OK -->> Increment Count++
            If word.Contains(letter) = True Then
                ' Every position is scanned instead of stopping at the first match, which is how
                ' one guess fills a repeated letter everywhere. Contains above only decides hit or
                ' miss. This loop finds where the letter sits.
                For i As Integer = 0 To word.Length - 1
                    ' Substring(i, 1) is a one-character string, so this comparison holds only
                    ' when letter is exactly one character long and equal to the character at
                    ' position i.
                    If word.Substring(i, 1) = letter Then
                        ' Slot numbers start at 1 while string positions start at 0, so character
                        ' i goes to TextBox(i + 1). For "APPLE" and the letter P, i = 1 and 2 fill
                        ' TextBox2 and TextBox3. The control must be named exactly "TextBoxN" and
                        ' sit directly on the form, or the lookup returns Nothing and setting Text
                        ' throws.
                        Dim txt As TextBox = CType(Me.Controls("TextBox" & i + 1), TextBox)
                        ' The control written here was looked up as "TextBox" & i + 1. In Visual
                        ' Basic the addition is done before the concatenation, so for i = 1 the
                        ' key is "TextBox2". Only matching positions are written. Other slots,
                        ' including hyphen slots filled by NewGame, keep their text.
                        txt.Text = letter
                    End If
                Next
            Else
                ' Only a letter absent from the word costs a try. A letter that appears several
                ' times costs nothing and is revealed in every position at once.
                count += 1
            End If

            ' The label is refreshed after hits too, so a correct guess shows the unchanged count
            ' again. For "APPLE", guessing Z, then P, then Q shows 1, 1 and 2.
            Label4.Text = "Incorrect Tries " & count
            ' CheckGame runs after every guess, so a round ends on the guess that completes the
            ' word or makes the sixth miss.
            CheckGame()
        End If
    End Sub

    ''' <summary>
    ''' Decides the round after each guess from two facts: whether every slot up to the word's
    ''' length holds text, and whether count has reached six. GuessLetter calls it after Label4 is
    ''' updated. When a round ends, it updates a score label, shows the result in Label3, disables
    ''' the letter keys and reveals TextBox0. When neither case holds, only the focus moves.
    ''' </summary>
    Private Sub CheckGame()
        ' When entire word has been guessed increment WINS
        ' OR when the word is not guessed increment LOSSES
        Dim win As Boolean = True

        ' Only the first Len(word) slots are checked. The hidden slots beyond them also hold ""
        ' and must not block a win. For example, a 5-letter word checks TextBox1 to TextBox5.
        For i As Integer = 1 To TextBox0.Text.Length
            ' The For bound TextBox0.Text.Length is evaluated once, when the loop starts. The
            ' lookups therefore run from TextBox1 to the slot that matches the last letter of the
            ' current word.
            Dim txt As TextBox = CType(Me.Controls("TextBox" & i), TextBox)
            ' A slot counts as unguessed only while its Text is exactly "". NewGame clears slots 1
            ' to 15 so this test holds from the first guess.
            If txt.Text = "" Then
                ' One empty slot is enough to show the word is not complete yet.
                win = False
                ' No later slot could turn win back to True, so the remaining slots are skipped.
                Exit For
            End If
        Next

        ' The win is tested before the miss limit. A hit never raises count, so a guess that
        ' completes the word is always scored as a win.
        If win = True Then
            ' A win is counted even when count stands at five. For example, five misses followed
            ' by the last missing letter still scores a win, because the win test comes first.
            wins += 1
            ' Label1 is refreshed here as well as in NewGame, so the new total appears at once
            ' instead of at the start of the next round.
            Label1.Text = "Wins: " & wins
            Label3.Text = "CORRECT - YOU WIN!"
            ' Disabling the keyboard stops further guesses, so wins and losses each rise at most
            ' once per round.
            DisableLetters()
            ' The hidden word is shown at the end of the round. Button0_Click hides it again
            ' before the next one.
            TextBox0.Visible = True
        ElseIf count >= 6 Then
            ' The round is lost on the sixth miss, when count reaches 6.
            losses += 1
            ' The loss is recorded with the revealed slots left as they are. The player sees which
            ' letters were found next to the full word in TextBox0.
            Label2.Text = "Losses: " & losses
            ' Label3 keeps this message until NewGame clears it at the start of the next round.
            Label3.Text = "INCORRECT - GAME OVER!"
            ' Without this, each further miss would raise count past six and land in this branch
            ' again, adding another loss every time.
            DisableLetters()
            ' The slots for unguessed letters stay empty after a loss. Showing TextBox0 is the
            ' only way the answer of a lost round becomes visible.
            TextBox0.Visible = True
        End If

        ' Focus goes to the New Game button after every guess, hit or miss, whether or not the
        ' round has ended.
        Me.ActiveControl = Button0

    End Sub

    'Disable Letters when the Word has been guessed
    Private Sub DisableLetters()
        ' Me.Controls lists only the form's direct children. A letter key placed inside a panel or
        ' group box would not be reached by this loop or by the matching loop in NewGame.
        For Each ctrl As Control In Me.Controls
            ' This uses the same Button-and-"bt" test as NewGame, so the keys switched off here
            ' are the keys NewGame switches back on.
            If TypeOf ctrl Is Button AndAlso ctrl.Name.StartsWith("bt") Then
                ' A disabled Button raises no Click event, and GuessLetter checks Enabled as well,
                ' so no further guess is scored once the round has ended.
                ctrl.Enabled = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' A new letter key needs its Click added to this Handles list to take part in guessing. A "bt"
    ''' name alone only makes NewGame and DisableLetters switch it on and off.
    ''' </summary>
    Private Sub Letter_Click(sender As System.Object, e As System.EventArgs) Handles btA.Click, btB.Click, btC.Click, btD.Click, btE.Click, btF.Click, btG.Click, btH.Click, btI.Click, btJ.Click, btK.Click, btL.Click, btM.Click, btN.Click, btO.Click, btP.Click, btQ.Click, btR.Click, btS.Click, btT.Click, btU.Click, btV.Click, btW.Click, btX.Click, btY.Click, btZ.Click
        ' sender is always one of the 26 letter buttons listed in Handles, so the cast holds.
        Dim btn As Button = sender
        ' The caption is the guess, so each bt button's Text must be its single letter.
        Dim letter As String = btn.Text.ToUpper
        ' The button is passed along with its letter so that GuessLetter can test and clear that
        ' key's Enabled state. The letter alone would not say which key to disable.
        GuessLetter(letter, btn)
    End Sub

    ''' <summary>
    ''' Switching layout only moves the buttons. The round, the revealed letters and which keys are
    ''' disabled all stay as they are.
    ''' </summary>
    Private Sub KeyBoard1ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KeyBoard1ToolStripMenuItem.Click
        ' The alphabetical layout chosen here lasts until the next NewGame, which calls KeyB2 and
        ' moves the keys back to QWERTY order.
        KeyB1()
    End Sub

    ''' <summary>
    ''' This is the same layout NewGame applies at the start of every round.
    ''' </summary>
    Private Sub KeyBoard2ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KeyBoard2ToolStripMenuItem.Click
        ' Calling this mid-round moves the keys to the positions NewGame would also use. The
        ' layout is already QWERTY if no other layout was chosen since the round began.
        KeyB2()
    End Sub

    ''' <summary>
    ''' Places the keys in alphabetical order on the same grid as KeyB2. Rows sit at y = 125, 163
    ''' and 201, keys are 40 px apart, and rows start at x = 115, 140 and 160. The rows hold 10, 9
    ''' and 7 keys: A to J, K to S and T to Z.
    ''' </summary>
    Public Sub KeyB1()
        ' Set Key Board ABCDEFGHIJ
        ' KLMNOPQRS
        '  TUVWXYZ
        btA.Location = New Point(115, 125)
        ' Keys in a row sit 40 px apart, so the nth key of the top row is at x = 115 + 40 × (n −
        ' 1). B, the second key, is at 115 + 40 = 155.
        btB.Location = New Point(155, 125)
        btC.Location = New Point(195, 125)
        btD.Location = New Point(235, 125)
        btE.Location = New Point(275, 125)
        ' F, the sixth key, is at 115 + 40 × 5 = 315.
        btF.Location = New Point(315, 125)
        btG.Location = New Point(355, 125)
        btH.Location = New Point(395, 125)
        btI.Location = New Point(435, 125)
        ' J is the tenth and last key of the widest row: 115 + 40 × 9 = 475.
        btJ.Location = New Point(475, 125)
        ' The second row starts 25 px right of the first, and the third 45 px, so the keys sit
        ' staggered.
        btK.Location = New Point(140, 163)
        ' L is at 140 + 40 = 180. The second row keeps the same 40 px step as the first.
        btL.Location = New Point(180, 163)
        btM.Location = New Point(220, 163)
        btN.Location = New Point(260, 163)
        btO.Location = New Point(300, 163)
        ' P, sixth in the second row, is at 140 + 40 × 5 = 340.
        btP.Location = New Point(340, 163)
        btQ.Location = New Point(380, 163)
        btR.Location = New Point(420, 163)
        ' S, ninth and last in its row, is at 140 + 40 × 8 = 460, which is 15 px left of J in the
        ' row above.
        btS.Location = New Point(460, 163)
        ' The third row is 38 px below the second, the same gap as between the first two rows:
        ' 125, 163 and 201.
        btT.Location = New Point(160, 201)
        btU.Location = New Point(200, 201)
        btV.Location = New Point(240, 201)
        ' W, fourth in the bottom row, is at 160 + 40 × 3 = 280.
        btW.Location = New Point(280, 201)
        btX.Location = New Point(320, 201)
        btY.Location = New Point(360, 201)
        ' Z, seventh and last in its row, is at 160 + 40 × 6 = 400.
        btZ.Location = New Point(400, 201)
    End Sub

    ''' <summary>
    ''' Places the keys in QWERTY order on the same positions as KeyB1, so switching only swaps
    ''' which button sits where. The designer's positions differ by a few pixels and are overwritten
    ''' when NewGame calls this.
    ''' </summary>
    Public Sub KeyB2()
        ' Set Key Board QWERTYUIOP
        ' ASDFGHJKL
        '  ZXCVBNM
        btQ.Location = New Point(115, 125)
        ' W takes the point that KeyB1 gives to B. Every point used in this method is one of the
        ' 26 used by KeyB1, and each point holds exactly one key.
        btW.Location = New Point(155, 125)
        btE.Location = New Point(195, 125)
        btR.Location = New Point(235, 125)
        btT.Location = New Point(275, 125)
        ' Y, sixth in the top row, is at 115 + 40 × 5 = 315, KeyB1's position for F.
        btY.Location = New Point(315, 125)
        btU.Location = New Point(355, 125)
        btI.Location = New Point(395, 125)
        btO.Location = New Point(435, 125)
        ' P ends the top row at 475, the point KeyB1 gives to J. Both layouts put 10 keys on this
        ' row.
        btP.Location = New Point(475, 125)
        ' A starts the second row at 140, where KeyB1 places K. The row holds 9 keys in both
        ' layouts.
        btA.Location = New Point(140, 163)
        btS.Location = New Point(180, 163)
        btD.Location = New Point(220, 163)
        btF.Location = New Point(260, 163)
        ' G, fifth in the second row, is at 140 + 40 × 4 = 300, KeyB1's position for O.
        btG.Location = New Point(300, 163)
        btH.Location = New Point(340, 163)
        btJ.Location = New Point(380, 163)
        btK.Location = New Point(420, 163)
        ' L ends the second row at 460, KeyB1's position for S.
        btL.Location = New Point(460, 163)
        ' Z starts the 7-key bottom row at 160, the point KeyB1 gives to T.
        btZ.Location = New Point(160, 201)
        btX.Location = New Point(200, 201)
        btC.Location = New Point(240, 201)
        ' V, fourth in the bottom row, is at 160 + 40 × 3 = 280, KeyB1's position for W.
        btV.Location = New Point(280, 201)
        btB.Location = New Point(320, 201)
        btN.Location = New Point(360, 201)
        ' M closes the bottom row at 400, where KeyB1 places Z. Both layouts fill the same 26
        ' points, so switching between them never leaves two keys on top of each other.
        btM.Location = New Point(400, 201)
    End Sub

    ''' <summary>
    ''' Shows one slot per letter of TextBox0.Text and sets slotCount to that length. Only lengths 2
    ''' to 15 are handled. Any other length leaves every slot hidden and slotCount unchanged.
    ''' </summary>
    Public Sub SetTexBox()
        ' All slots are hidden first, so a shorter word after a longer one does not leave extra
        ' slots showing.
        TextBox1.Visible = False
        TextBox2.Visible = False
        TextBox3.Visible = False
        TextBox4.Visible = False
        TextBox5.Visible = False
        TextBox6.Visible = False
        TextBox7.Visible = False
        TextBox8.Visible = False
        TextBox9.Visible = False
        TextBox10.Visible = False
        TextBox11.Visible = False
        TextBox12.Visible = False
        TextBox13.Visible = False
        TextBox14.Visible = False
        ' Every slot is now hidden. Visibility for the word is set by the length blocks below, and
        ' positions by the second set of blocks after them.
        TextBox15.Visible = False

        ' Each block shows the first n slots for a word of n letters. Only one block can match a
        ' given length.
        If Len(TextBox0.Text) = 2 Then
            ' For a 2-letter word such as "IT", only TextBox1 and TextBox2 show. NewGame also
            ' clears TextBox3 to TextBox15 after this call, so the hidden slots hold empty text.
            TextBox1.Visible = True
            TextBox2.Visible = True
            ' slotCount records the length matched by this block. It is not changed for lengths
            ' outside 2 to 15, so it keeps the previous round's value then.
            slotCount = 2
        End If

        ' Each block repeats the one before with one more slot. The block for length n turns on
        ' TextBox1 to TextBoxn.
        If Len(TextBox0.Text) = 3 Then
            TextBox1.Visible = True
            TextBox2.Visible = True
            TextBox3.Visible = True
            ' A 3-letter word such as "ACT" shows TextBox1 to TextBox3.
            slotCount = 3
        End If

        ' A 4-letter word such as "ABLE" matches here. The tests for other lengths still run, but
        ' none of them can also be true.
        If Len(TextBox0.Text) = 4 Then
            TextBox1.Visible = True
            TextBox2.Visible = True
            TextBox3.Visible = True
            TextBox4.Visible = True
            ' slotCount becomes 4 for a 4-letter word.
            slotCount = 4
        End If

        ' A 5-letter word such as "ABOUT" turns on TextBox1 to TextBox5.
        If Len(TextBox0.Text) = 5 Then
            TextBox1.Visible = True
            TextBox2.Visible = True
            TextBox3.Visible = True
            TextBox4.Visible = True
            TextBox5.Visible = True
            slotCount = 5
        End If

        ' A 6-letter word such as "ABROAD" turns on TextBox1 to TextBox6.
        If Len(TextBox0.Text) = 6 Then
            TextBox1.Visible = True
            TextBox2.Visible = True
            TextBox3.Visible = True
            TextBox4.Visible = True
            TextBox5.Visible = True
            TextBox6.Visible = True
            slotCount = 6
        End If

        ' A 7-letter word such as "ABANDON" turns on TextBox1 to TextBox7.
        If Len(TextBox0.Text) = 7 Then
            TextBox1.Visible = True
            TextBox2.Visible = True
            TextBox3.Visible = True
            TextBox4.Visible = True
            TextBox5.Visible = True
            TextBox6.Visible = True
            TextBox7.Visible = True
            slotCount = 7
        End If

        ' An 8-letter word such as "ABSOLUTE" turns on TextBox1 to TextBox8.
        If Len(TextBox0.Text) = 8 Then
            TextBox1.Visible = True
            TextBox2.Visible = True
            TextBox3.Visible = True
            TextBox4.Visible = True
            TextBox5.Visible = True
            TextBox6.Visible = True
            TextBox7.Visible = True
            TextBox8.Visible = True
            slotCount = 8
        End If

        ' A 9-letter word such as "ACCOMPANY" turns on TextBox1 to TextBox9.
        If Len(TextBox0.Text) = 9 Then
            TextBox1.Visible = True
            TextBox2.Visible = True
            TextBox3.Visible = True
            TextBox4.Visible = True
            TextBox5.Visible = True
            TextBox6.Visible = True
            TextBox7.Visible = True
            TextBox8.Visible = True
            TextBox9.Visible = True
            slotCount = 9
        End If

        ' A 10-letter word such as "ABSOLUTELY" turns on TextBox1 to TextBox10.
        If Len(TextBox0.Text) = 10 Then
            TextBox1.Visible = True
            TextBox2.Visible = True
            TextBox3.Visible = True
            TextBox4.Visible = True
            TextBox5.Visible = True
            TextBox6.Visible = True
            TextBox7.Visible = True
            TextBox8.Visible = True
            TextBox9.Visible = True
            TextBox10.Visible = True
            slotCount = 10
        End If

        ' An 11-letter word such as "ACHIEVEMENT" turns on TextBox1 to TextBox11.
        If Len(TextBox0.Text) = 11 Then
            TextBox1.Visible = True
            TextBox2.Visible = True
            TextBox3.Visible = True
            TextBox4.Visible = True
            TextBox5.Visible = True
            TextBox6.Visible = True
            TextBox7.Visible = True
            TextBox8.Visible = True
            TextBox9.Visible = True
            TextBox10.Visible = True
            TextBox11.Visible = True
            slotCount = 11
        End If

        ' A 12-letter word such as "AGRICULTURAL" turns on TextBox1 to TextBox12.
        If Len(TextBox0.Text) = 12 Then
            TextBox1.Visible = True
            TextBox2.Visible = True
            TextBox3.Visible = True
            TextBox4.Visible = True
            TextBox5.Visible = True
            TextBox6.Visible = True
            TextBox7.Visible = True
            TextBox8.Visible = True
            TextBox9.Visible = True
            TextBox10.Visible = True
            TextBox11.Visible = True
            TextBox12.Visible = True
            slotCount = 12
        End If

        ' A 13-letter word such as "APPROXIMATELY" turns on TextBox1 to TextBox13.
        If Len(TextBox0.Text) = 13 Then
            TextBox1.Visible = True
            TextBox2.Visible = True
            TextBox3.Visible = True
            TextBox4.Visible = True
            TextBox5.Visible = True
            TextBox6.Visible = True
            TextBox7.Visible = True
            TextBox8.Visible = True
            TextBox9.Visible = True
            TextBox10.Visible = True
            TextBox11.Visible = True
            TextBox12.Visible = True
            TextBox13.Visible = True
            slotCount = 13
        End If

        ' A 14-letter word such as "ADMINISTRATION" turns on TextBox1 to TextBox14.
        If Len(TextBox0.Text) = 14 Then
            TextBox1.Visible = True
            TextBox2.Visible = True
            TextBox3.Visible = True
            TextBox4.Visible = True
            TextBox5.Visible = True
            TextBox6.Visible = True
            TextBox7.Visible = True
            TextBox8.Visible = True
            TextBox9.Visible = True
            TextBox10.Visible = True
            TextBox11.Visible = True
            TextBox12.Visible = True
            TextBox13.Visible = True
            TextBox14.Visible = True
            slotCount = 14
        End If

        ' This block turns on every slot, so 15 letters is the longest word this method can
        ' display.
        If Len(TextBox0.Text) = 15 Then
            TextBox1.Visible = True
            TextBox2.Visible = True
            TextBox3.Visible = True
            TextBox4.Visible = True
            TextBox5.Visible = True
            TextBox6.Visible = True
            TextBox7.Visible = True
            TextBox8.Visible = True
            TextBox9.Visible = True
            TextBox10.Visible = True
            TextBox11.Visible = True
            TextBox12.Visible = True
            TextBox13.Visible = True
            TextBox14.Visible = True
            TextBox15.Visible = True
            slotCount = 15
        End If


        ' Slots are 32 px wide and placed 32 px apart, so they touch. The start x moves left as
        ' the word grows to keep the row near the middle of the 653 px client area. For example, 3
        ' letters span 268 to 364 and 15 letters span 76 to 556, both centred on 316. All rows use
        ' y = 66, which replaces the designer's y = 77.
        If Len(TextBox0.Text) = 15 Then
            ' Each slot sits 32 px right of the one before. TextBoxk is at x = 76 + 32 × (k − 1),
            ' so TextBox15 is at 76 + 448 = 524.
            TextBox1.Location = New Point(76, 66)
            TextBox2.Location = New Point(108, 66)
            TextBox3.Location = New Point(140, 66)
            TextBox4.Location = New Point(172, 66)
            TextBox5.Location = New Point(204, 66)
            TextBox6.Location = New Point(236, 66)
            TextBox7.Location = New Point(268, 66)
            ' TextBox8, the middle slot of fifteen, is at 300. Its span of 300 to 332 has 316 as
            ' its centre, the same centre as the whole row.
            TextBox8.Location = New Point(300, 66)
            TextBox9.Location = New Point(332, 66)
            TextBox10.Location = New Point(364, 66)
            TextBox11.Location = New Point(396, 66)
            TextBox12.Location = New Point(428, 66)
            TextBox13.Location = New Point(460, 66)
            TextBox14.Location = New Point(492, 66)
            TextBox15.Location = New Point(524, 66)
            ' Stops once the positions for the matching length are set. The checks run from 15
            ' down, but only one length can match.
            Exit Sub
        End If

        ' For 14 letters the row runs from 90 to 538 (506 + 32). Its centre is 314, two pixels
        ' left of the 15-letter row's centre.
        If Len(TextBox0.Text) = 14 Then
            TextBox1.Location = New Point(90, 66)
            TextBox2.Location = New Point(122, 66)
            TextBox3.Location = New Point(154, 66)
            TextBox4.Location = New Point(186, 66)
            TextBox5.Location = New Point(218, 66)
            TextBox6.Location = New Point(250, 66)
            TextBox7.Location = New Point(282, 66)
            TextBox8.Location = New Point(314, 66)
            TextBox9.Location = New Point(346, 66)
            TextBox10.Location = New Point(378, 66)
            TextBox11.Location = New Point(410, 66)
            TextBox12.Location = New Point(442, 66)
            TextBox13.Location = New Point(474, 66)
            TextBox14.Location = New Point(506, 66)
            Exit Sub
        End If

        ' For 13 letters the row runs from 108 to 524 (492 + 32), centred on 316.
        If Len(TextBox0.Text) = 13 Then
            TextBox1.Location = New Point(108, 66)
            TextBox2.Location = New Point(140, 66)
            TextBox3.Location = New Point(172, 66)
            TextBox4.Location = New Point(204, 66)
            TextBox5.Location = New Point(236, 66)
            TextBox6.Location = New Point(268, 66)
            TextBox7.Location = New Point(300, 66)
            TextBox8.Location = New Point(332, 66)
            TextBox9.Location = New Point(364, 66)
            TextBox10.Location = New Point(396, 66)
            TextBox11.Location = New Point(428, 66)
            TextBox12.Location = New Point(460, 66)
            TextBox13.Location = New Point(492, 66)
            Exit Sub
        End If

        ' For 12 letters the row runs from 120 to 504 (472 + 32), centred on 312, four pixels left
        ' of the 316 that most lengths use.
        If Len(TextBox0.Text) = 12 Then
            TextBox1.Location = New Point(120, 66)
            TextBox2.Location = New Point(152, 66)
            TextBox3.Location = New Point(184, 66)
            TextBox4.Location = New Point(216, 66)
            TextBox5.Location = New Point(248, 66)
            TextBox6.Location = New Point(280, 66)
            TextBox7.Location = New Point(312, 66)
            TextBox8.Location = New Point(344, 66)
            TextBox9.Location = New Point(376, 66)
            TextBox10.Location = New Point(408, 66)
            TextBox11.Location = New Point(440, 66)
            TextBox12.Location = New Point(472, 66)
            Exit Sub
        End If

        ' For 11 letters the row runs from 140 to 492 (460 + 32), centred on 316.
        If Len(TextBox0.Text) = 11 Then
            TextBox1.Location = New Point(140, 66)
            TextBox2.Location = New Point(172, 66)
            TextBox3.Location = New Point(204, 66)
            TextBox4.Location = New Point(236, 66)
            TextBox5.Location = New Point(268, 66)
            TextBox6.Location = New Point(300, 66)
            TextBox7.Location = New Point(332, 66)
            TextBox8.Location = New Point(364, 66)
            TextBox9.Location = New Point(396, 66)
            TextBox10.Location = New Point(428, 66)
            TextBox11.Location = New Point(460, 66)
            Exit Sub
        End If

        ' For 10 letters the row runs from 150 to 470 (438 + 32), centred on 310.
        If Len(TextBox0.Text) = 10 Then
            TextBox1.Location = New Point(150, 66)
            TextBox2.Location = New Point(182, 66)
            TextBox3.Location = New Point(214, 66)
            TextBox4.Location = New Point(246, 66)
            TextBox5.Location = New Point(278, 66)
            TextBox6.Location = New Point(310, 66)
            TextBox7.Location = New Point(342, 66)
            TextBox8.Location = New Point(374, 66)
            TextBox9.Location = New Point(406, 66)
            TextBox10.Location = New Point(438, 66)
            Exit Sub
        End If

        ' For 9 letters the row runs from 170 to 458 (426 + 32), centred on 314.
        If Len(TextBox0.Text) = 9 Then
            TextBox1.Location = New Point(170, 66)
            TextBox2.Location = New Point(202, 66)
            TextBox3.Location = New Point(234, 66)
            TextBox4.Location = New Point(266, 66)
            TextBox5.Location = New Point(298, 66)
            TextBox6.Location = New Point(330, 66)
            TextBox7.Location = New Point(362, 66)
            TextBox8.Location = New Point(394, 66)
            TextBox9.Location = New Point(426, 66)
            Exit Sub
        End If

        ' For 8 letters the row runs from 178 to 434 (402 + 32), centred on 306, the furthest left
        ' of any length.
        If Len(TextBox0.Text) = 8 Then
            TextBox1.Location = New Point(178, 66)
            TextBox2.Location = New Point(210, 66)
            TextBox3.Location = New Point(242, 66)
            TextBox4.Location = New Point(274, 66)
            TextBox5.Location = New Point(306, 66)
            TextBox6.Location = New Point(338, 66)
            TextBox7.Location = New Point(370, 66)
            TextBox8.Location = New Point(402, 66)
            Exit Sub
        End If

        ' For 7 letters the row runs from 200 to 424 (392 + 32), centred on 312.
        If Len(TextBox0.Text) = 7 Then
            TextBox1.Location = New Point(200, 66)
            TextBox2.Location = New Point(232, 66)
            TextBox3.Location = New Point(264, 66)
            TextBox4.Location = New Point(296, 66)
            TextBox5.Location = New Point(328, 66)
            TextBox6.Location = New Point(360, 66)
            TextBox7.Location = New Point(392, 66)
            Exit Sub
        End If

        ' For 6 letters the row runs from 220 to 412 (380 + 32), centred on 316.
        If Len(TextBox0.Text) = 6 Then
            TextBox1.Location = New Point(220, 66)
            TextBox2.Location = New Point(252, 66)
            TextBox3.Location = New Point(284, 66)
            TextBox4.Location = New Point(316, 66)
            TextBox5.Location = New Point(348, 66)
            TextBox6.Location = New Point(380, 66)
            Exit Sub
        End If

        ' For 5 letters the row runs from 236 to 396 (364 + 32), centred on 316.
        If Len(TextBox0.Text) = 5 Then
            TextBox1.Location = New Point(236, 66)
            TextBox2.Location = New Point(268, 66)
            TextBox3.Location = New Point(300, 66)
            TextBox4.Location = New Point(332, 66)
            TextBox5.Location = New Point(364, 66)
            Exit Sub
        End If

        ' For 4 letters the row runs from 247 to 375 (343 + 32), centred on 311. This is the only
        ' length whose start x is odd.
        If Len(TextBox0.Text) = 4 Then
            TextBox1.Location = New Point(247, 66)
            TextBox2.Location = New Point(279, 66)
            TextBox3.Location = New Point(311, 66)
            TextBox4.Location = New Point(343, 66)
            Exit Sub
        End If

        ' Only the visible slots are moved. Hidden slots keep whatever position an earlier, longer
        ' word gave them, which has no effect while they stay hidden.
        If Len(TextBox0.Text) = 3 Then
            TextBox1.Location = New Point(268, 66)
            TextBox2.Location = New Point(300, 66)
            TextBox3.Location = New Point(332, 66)
            Exit Sub
        End If

        ' Lengths 0, 1 and above 15 pass every block without a match. For those, the only effect
        ' of this method is the hiding at its top.
        If Len(TextBox0.Text) = 2 Then
            TextBox1.Location = New Point(284, 66)
            TextBox2.Location = New Point(316, 66)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Plays a closing animation and then ends the application. Each step moves the form 30 px
    ''' right and 30 px down and shrinks it 60 px in each direction.
    ''' </summary>
    Private Sub WordGuessingGame_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any exception raised during the animation is swallowed, so Application.Exit below still
        ' runs.
        Try
            ' Each pass moves the top-left corner by 30 px each way and takes 60 px off both
            ' dimensions. The right edge therefore moves 30 px left and the bottom edge 30 px up.
            ' As long as each new size takes effect as set, the window contracts around a fixed
            ' centre.
            Do
                ' Top is the value the Loop Until test reads, so it sets how many passes run. For
                ' example, with Top = 100 and a primary screen 1920 px wide, Top first exceeds
                ' 1920 after 61 passes (100 + 30 × 61 = 1930), about 0.6 s of sleeping alone.
                Me.Top += 30
                Me.Left += 30
                ' Width and Height are changed separately, so each assignment resizes the form on
                ' its own, before Refresh paints the combined result.
                Me.Width -= 60
                Me.Height -= 60
                ' Sleep blocks the UI thread, so Refresh forces each step to paint before the next
                ' one.
                Me.Refresh()
                ' Each step waits 10 ms.
                Threading.Thread.Sleep(10)
            Loop Until Me.Top > Screen.PrimaryScreen.Bounds.Width
        Catch ex As Exception
        End Try

        ' Mono's Application.Exit raises FormClosing again, so the handler is unhooked first.
        RemoveHandler Me.FormClosing, AddressOf WordGuessingGame_FormClosing
        ' Application.Exit closes the application's open forms and stops its message loops. This
        ' handler never sets e.Cancel, so the close that raised FormClosing goes ahead as well.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Shows a fixed information box and leaves the game state untouched.
    ''' </summary>
    Private Sub InFoToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles InFoToolStripMenuItem1.Click
        ' MsgBox is modal and waits until the box is dismissed. Its return value is ignored, and
        ' the two vbCrLf separators split the fixed text into three lines.
        MsgBox("Copyright © 30/10/2026 Sam Porter All Rights Reserved" & vbCrLf & "-------------------------------------------------------------------------" & vbCrLf & "                    ----------------------------------", MsgBoxStyle.Information)
    End Sub

End Class
