''' <summary>
''' Holds five parallel public arrays of US state facts, all keyed by the same position, so one
''' index picks one state's row across every array. The add-state form fills its list box from
''' states in index order and then uses the list's SelectedIndex to read capitals, stateBird,
''' stateFlower and stateHood. Because nothing links the arrays but position, an insertion, removal
''' or reorder must be made at the same index in all five, or the form will show details of the
''' wrong state.
''' </summary>
Module modGlobal
    ''' <summary>
    ''' Sets the row order and length for the other arrays: its 50 names fill the list box, so list
    ''' position equals array index. For example, selecting the third item gives index 2, which
    ''' reads Arizona here, Phoenix from capitals, Cactus Wren from stateBird and Saguaro Cactus
    ''' Blossom from stateFlower.
    ''' </summary>
    Public states() As String = {"Alabama", "Alaska", "Arizona", "Arkansas", "California", "Colorado", "Connecticut", "Delaware", "Florida", "Georgia", "Hawaii", "Idaho", "Illinois", "Indiana", "Iowa", "Kansas", "Kentucky ", "Louisiana", "Maine", "Maryland", "Massachusetts", "Michigan", "Minnesota", "Mississippi", "Missouri", "Montana", "Nebraska", "Nevada", "New Hampshire", "New Jersey", "New Mexico", "New York", "North Carolina", "North Dakota", "Ohio", "Oklahoma", "Oregon", "Pennsylvania", "Rhode Island", "South Carolina", "South Dakota", "Tennessee", "Texas", "Utah", "Vermont", "Virginia", "Washington", "West Virginia", "Wisconsin", "Wyoming"}
    ''' <summary>
    ''' Must have the same length and order as states, or a selection can read a mismatched or
    ''' out-of-range element.
    ''' </summary>
    Public capitals() As String = {"Montgomery", "Juneau", "Phoenix", "Little Rock", "Sacramento", "Denver", "Hartford", "Dover", "Tallahassee", "Atlanta", "Honolulu", "Boise", "Springfield", "Indianapolis", "Des Moines", "Topeka", "Frankfort", "Baton Rouge", "Augusta", "Annapolis", "Boston", "Lansing", "St.Paul", "Jackson", "Jefferson City", "Helena", "Lincoln", "Carson City", "Concord", "Trenton", "Santa Fe", "Albany", "Raleigh", "Bismarck", "Columbus", "Oklahoma City", "Salem", "Harrisburg", "Providence", "Columbia", "Pierre", "Nashville", "Austin", "Salt Lake City", "Montpelier", "Richmond", "Olympia", "Charleston", "Madison", "Cheyenne"}
    ''' <summary>
    ''' Visual Basic date literals are always month/day/year, whatever the machine's culture; the
    ''' form converts these to text for display.
    ''' </summary>
    Public stateHood() As Date = {#12/14/1819#, #1/3/1959#, #2/14/1912#, #6/15/1836#, #9/9/1850#, #8/1/1876#, #1/9/1788#, #12/7/1787#, #3/3/1845#, #1/2/1788#, #8/21/1959#, #7/3/1890#, #12/3/1818#, #12/11/1816#, #12/28/1846#, #1/29/1861#, #6/1/1792#, #4/30/1812#, #3/15/1820#, #4/28/1788#, #2/6/1788#, #1/26/1837#, #5/11/1858#, #12/10/1817#, #8/10/1821#, #11/8/1889#, #3/1/1867#, #10/31/1864#, #6/21/1788#, #12/18/1787#, #1/6/1912#, #7/26/1788#, #11/21/1789#, #11/2/1889#, #3/1/1803#, #11/16/1907#, #2/14/1859#, #12/12/1787#, #5/29/1790#, #5/23/1788#, #11/2/1889#, #6/1/1796#, #12/29/1845#, #1/4/1896#, #3/4/1791#, #6/25/1788#, #11/11/1889#, #6/20/1863#, #5/29/1848#, #7/10/1890#}
    ''' <summary>
    ''' Repeated values are expected, since different states may share a flower.
    ''' </summary>
    Public stateFlower() As String = {"Camellia", "Forget Me Not ", "Saguaro Cactus Blossom", "Apple Blossom", "California Poppy", "Rocky Mountain Columbine", "Mountain laurel", "Peach Blossom", "Orange Blossom", "Cherokee Rose", "Pua Aloalo", "Syringa - Mock Orange", "Purple Violet", "Peony", "Wild Prairie Rose", "Sunflower", "Goldenrod", "Magnolia", "White pine cone and tassel", "Black-eyed susan", "Trailing-Arbutus", "Apple Blossom", "Pink and white lady's-slipper", "Magnolia", "Hawthorn", "Bitterroot", "Goldenrod", "Sagebrush", "Purple lilac", "Violet", "Yucca flower", "Rose", "American Dogwood", "Wild Prairie Rose", "Scarlet Carnation", "Mistletoe", "Oregon Grape", "Mountain Laurel", "Violet", "Yellow Jessamine", "Pasque Flower", "Iris", "Bluebonnet", "Sego lily", "Red Clover", "American Dogwood", "Coast Rhododendron", "Rhododendron", "Wood Violet", "Indian Paintbrush"}
    ''' <summary>
    ''' Repeated values are expected here too, since several states share a bird.
    ''' </summary>
    Public stateBird() As String = {"Yellowhammer", "Willow Ptarmigan", "Cactus Wren", "Mockingbird", "California Valley Quail", "Lark Bunting", "Robin", "Blue Hen Chicken", "Mockingbird", "Brown Thrasher", "Nene", "Mountain Bluebird", "Cardinal", "Cardinal", "Eastern Goldfinch", "Western Meadowlark", "Cardinal", "Eastern Brown Pelican", "Chickadee", "Baltimore Oriole", "Chickadee", "Robin", "Common Loon", "Mockingbird", "Bluebird", "Western Meadowlark", "Western Meadowlark", "Mountain Bluebird", "Purple Finch", "Eastern Goldfinch", "Roadrunner", "Bluebird", "Cardinal", "Western Meadowlark", "Cardinal", "Scissor-tailed Flycatcher", "Western Meadowlark", "Ruffed Grouse", "Rhode Island Red", "Great Carolina Wren", "Ring-necked Pheasant", "Mockingbird", "Mockingbird", "Common American Gull", "Hermit Thrush", "Cardinal", "Willow Goldfinch", "Cardinal", "Robin", "Western Meadowlark"}
End Module
